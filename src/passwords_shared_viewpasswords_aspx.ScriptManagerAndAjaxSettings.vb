Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControlHead1 builds the control Head1.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead

        ' Builds the page's head element as a server control and returns it with all of its
        ' children already attached, so the caller receives a complete head subtree rather than an
        ' empty element.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlHead

        ' The constructor argument "head" is the tag name the control renders for its element; the
        ' ID is a separate value set a few steps later.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlHead("head")
        ' The field is assigned as soon as the instance exists, before its ID or children are set,
        ' so page code that reads Head1 always gets this same object.
        Me.Head1 = __ctrl

        ' The ID "Head1" is the string other code must use to locate this element by ID; changing
        ' it without updating those lookups breaks them.
        __ctrl.ID = "Head1"

        ' Each child is built and appended right away, and the child collection keeps insertion
        ' order. The head therefore renders three link elements, a text literal, the title, the
        ' litHead literal, a code block, another text literal and a second code block, in that
        ' order. Moving a pair of lines moves that markup within the head.
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3()

        ' AddParsedSubObject is reached through the IParserAccessor interface, which Control
        ' implements, so the head is cast once and that reference is reused for every append
        ' below.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' The first link becomes the first child, so it is emitted before any other head content.
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control4()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(__ctrl3)
        ' Static markup between the server tags is kept as LiteralControl objects, so the
        ' whitespace or HTML sitting between the links and the title is written out unchanged.
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control6()
        __parser.AddParsedSubObject(__ctrl4)
        ' The title is an ordinary child here; its place after the links and the text literal
        ' comes only from this call order.
        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control7()
        __parser.AddParsedSubObject(__ctrl5)
        ' Unlike the LiteralControl pieces, this is a WebControls.Literal built by its own named
        ' builder, a Literal whose Text property can be set from code, so markup assigned to it at
        ' run time appears at exactly this point in the head.
        Dim __ctrl6 As Global.System.Web.UI.WebControls.Literal = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(__ctrl6)
        ' RadCodeBlock wraps server code blocks so that the surrounding Controls collection can
        ' still be changed at run time; each of the two blocks is a separate object from its own
        ' builder.
        Dim __ctrl7 As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControl__control8()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control9()
        __parser.AddParsedSubObject(__ctrl8)
        ' The second code block is the last child, so whatever it renders is the final content
        ' before the head closes.
        Dim __ctrl9 As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(__ctrl9)

        ' The trace call receives the head only after all nine children are attached. Here the
        ' last argument is False for every server control and True for every plain-text
        ' LiteralControl.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 271, 31521, False)

        ' In VB, assigning to the function's own name sets the value that is returned when the
        ' function ends.
        __BuildControlHead1 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control10 builds the control &lt;body id="body" class="PageBackground"&gt;.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control10() As Global.System.Web.UI.LiteralControl

        ' Builds the opening body tag as static text rather than as a server control.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' ChrW(13) & ChrW(10) is a CR LF line break. The tag with id "body" and class
        ' "PageBackground" is emitted exactly as written, so its attributes cannot be changed from
        ' page code, and any styling or script that looks for those values depends on this literal
        ' text.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<body id=""body"" class=""PageBackground"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ")

        ' True marks a plain-text literal, as with the other LiteralControl builders here.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31792, 47, True)

        __BuildControl__control10 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control11 builds a whitespace literal.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control11() As Global.System.Web.UI.LiteralControl

        ' Holds only layout whitespace between two tags; it changes the spacing of the HTML source
        ' and nothing visible on the page.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Four spaces, a CR LF break, then four more spaces: the indentation around the next tag
        ' in the markup.
        __ctrl = New Global.System.Web.UI.LiteralControl("    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31884, 10, True)

        __BuildControl__control11 = __ctrl

    End Function

    '''<summary>
    '''__BuildControlRadScriptManager1 builds the control RadScriptManager1.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>  _
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager

        ' Builds the Telerik script manager, which supplies the ASP.NET AJAX client framework that
        ' the ajax settings below rely on for partial updates.
        Dim __ctrl As Global.Telerik.Web.UI.RadScriptManager

        __ctrl = New Global.Telerik.Web.UI.RadScriptManager()
        ' Stored in the RadScriptManager1 field before any property is set, matching how the other
        ' named controls here are handled.
        Me.RadScriptManager1 = __ctrl

        __ctrl.ID = "RadScriptManager1"
        ' AsyncPostBackTimeout is measured in seconds. 3600 allows an async postback to run for up
        ' to one hour (3600 / 60 = 60 minutes) before the client reports a timeout, far longer
        ' than the ScriptManager default of 90 seconds. Slow partial updates on this page are
        ' therefore not cut off early.
        __ctrl.AsyncPostBackTimeout = 3600

        ' False again, as for every server control built here.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31894, 119, False)

        __BuildControlRadScriptManager1 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control12 builds a whitespace literal.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control12() As Global.System.Web.UI.LiteralControl

        ' A line break followed by four spaces of indentation after the script manager tag.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32013, 6, True)

        __BuildControl__control12 = __ctrl

    End Function

    '''<summary>
    '''__BuildControlRadFilter1 builds the control RadFilter1.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadFilter1() As Global.Telerik.Web.UI.RadFilter

        ' Builds the filter control and keeps it in the RadFilter1 field before configuring it.
        Dim __ctrl As Global.Telerik.Web.UI.RadFilter

        __ctrl = New Global.Telerik.Web.UI.RadFilter()
        Me.RadFilter1 = __ctrl

        ' ApplyStyleSheetSkin(Me) applies the page's stylesheet-theme skin first. Because the
        ' explicit settings below come after it, they win over skin values for the same
        ' properties. Moving this call below them would let the skin overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadFilter1"
        ' FilterContainerID is matched by ID string, so it ties the filter to the control whose ID
        ' is "RadGrid1". Renaming that grid without changing this string breaks the link.
        __ctrl.FilterContainerID = "RadGrid1"
        ' The filter starts hidden and is not rendered at all. Page code must set Visible to True
        ' before it appears, and until then none of its markup reaches the browser.
        __ctrl.Visible = False

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32019, 97, False)

        __BuildControlRadFilter1 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control13 builds a literal with an HTML comment.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control13() As Global.System.Web.UI.LiteralControl

        ' Builds a text literal that carries an HTML comment, with a line break before and after
        ' it.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The comment text goes to the browser as part of the page source; being an HTML comment,
        ' it changes nothing on the rendered page.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <!-- onRequestStart Client Event is required to cancel the ajax request when the Export" & _
                " option is selected -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32116, 122, True)

        __BuildControl__control13 = __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control14 builds the control OnRequestStart.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control14(ByVal __ctrl As Global.Telerik.Web.UI.AjaxClientEvents)

        ' Takes an AjaxClientEvents object that already belongs to its parent and sets only
        ' OnRequestStart on it. The value is the name of a client-side function, resolved by name
        ' in the browser, so a script function called onRequestStart must exist on the page.
        ' Renaming either side breaks the hookup.
        __ctrl.OnRequestStart = "onRequestStart"

    End Sub

    '''<summary>
    '''__BuildControl__control18 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.AjaxUpdatedControl

        ' Each AjaxUpdatedControl names one control, by ID, to refresh when its setting's
        ' initiator makes an ajax request. This one targets RadGrid1 within the RadAjaxManager1
        ' setting.
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "RadGrid1"
        ' Inline makes the update panel that wraps the grid render as a span instead of a div, so
        ' the wrapper adds no block break. Leaving the line out gives the default Block mode.
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control19 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' RecentActivityPanel is also refreshed by RadAjaxManager1 requests, with an inline
        ' wrapper.
        __ctrl.ControlID = "RecentActivityPanel"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control20 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control20() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' PasswordAuditingFilter joins the same refresh and is also wrapped inline.
        __ctrl.ControlID = "PasswordAuditingFilter"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control21 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control21() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' PasswordListTitle is refreshed here with an Inline wrapper; the ListAdminActionsComboBox
        ' setting targets it too, but leaves the render mode at its default there.
        __ctrl.ControlID = "PasswordListTitle"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control22 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control22() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' graphStyle gets no render mode, so it keeps the default Block wrapper, unlike the other
        ' four targets of this setting.
        __ctrl.ControlID = "graphStyle"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control17 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control17(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' Fills the UpdatedControls collection the setting already owns instead of creating a new
        ' one. Targets are added in this order: RadGrid1, RecentActivityPanel,
        ' PasswordAuditingFilter, PasswordListTitle and graphStyle.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control18()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control19()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control20()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control21()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control22()
        __ctrl.Add(__ctrl5)

    End Sub

    '''<summary>
    '''__BuildControl__control16 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control16() As Global.Telerik.Web.UI.AjaxSetting

        ' Each AjaxSetting is one initiator-to-targets rule: AjaxControlID names the control whose
        ' ajax requests trigger the update, and UpdatedControls lists what gets refreshed.
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' The initiator is the ajax manager's own ID, so requests raised through the manager
        ' itself refresh the five targets added by __BuildControl__control17.
        __ctrl.AjaxControlID = "RadAjaxManager1"
        ' The ID is set first and the collection is filled second; every AjaxSetting builder here
        ' follows that same two-step order.
        Me.__BuildControl__control17(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control25 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control25() As Global.Telerik.Web.UI.AjaxUpdatedControl

        ' RadGrid1 keeps the default render mode here but is Inline in other settings. Each
        ' AjaxUpdatedControl is a separate object, so a render mode applies only within its own
        ' setting, and changing one leaves the others unchanged.
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "RadGrid1"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control26 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control26() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' Requests from RadGrid1 also redraw RadGrid2, so actions in the first grid can change
        ' what the second one shows. This target uses an Inline wrapper.
        __ctrl.ControlID = "RadGrid2"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control24 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control24(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' Two targets: the grid that raised the request, then RadGrid2.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control25()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control26()
        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControl__control23 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control23() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' RadGrid1 is both the initiator and one of its own targets, so its ajax requests redraw
        ' the grid itself as well as RadGrid2.
        __ctrl.AjaxControlID = "RadGrid1"
        Me.__BuildControl__control24(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control29 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control29() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' The only target is the same control as the initiator, so the list box refreshes itself
        ' and nothing else.
        __ctrl.ControlID = "PasswordColumnsListBox"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control28 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control28(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' A single target is added, so requests from the list box leave both grids untouched.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control29()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control27 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control27() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' PasswordColumnsListBox starts this rule; its only target is itself.
        __ctrl.AjaxControlID = "PasswordColumnsListBox"
        Me.__BuildControl__control28(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control32 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control32() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' ClearFilterButton lists itself as a target, so the button is redrawn together with the
        ' grid it affects.
        __ctrl.ControlID = "ClearFilterButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control33 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control33() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' This setting pairs ClearFilterButton with RadGrid2; the ClearFilterButton2 setting below
        ' pairs the other button with RadGrid1 in the same way.
        __ctrl.ControlID = "RadGrid2"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control31 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control31(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' The button comes first and the grid second, both Inline.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control32()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control33()
        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControl__control30 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control30() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' Requests from ClearFilterButton refresh the button and RadGrid2 only; RadGrid1 is not
        ' redrawn by this rule.
        __ctrl.AjaxControlID = "ClearFilterButton"
        Me.__BuildControl__control31(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control36 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control36() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' ClearFilterButton2 refreshes itself, with an Inline wrapper.
        __ctrl.ControlID = "ClearFilterButton2"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control37 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control37() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' The grid paired with ClearFilterButton2 is RadGrid1, also Inline.
        __ctrl.ControlID = "RadGrid1"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control35 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control35(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' Same shape as the ClearFilterButton collection, with the other button and the other
        ' grid.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control36()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control37()
        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControl__control34 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control34() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' Requests from ClearFilterButton2 refresh the button and RadGrid1, but not RadGrid2.
        __ctrl.AjaxControlID = "ClearFilterButton2"
        Me.__BuildControl__control35(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control40 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control40() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' The only target of the PasswordsPanel rule, wrapped inline.
        __ctrl.ControlID = "RadGrid1"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control39 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control39(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' A single target is added, so the panel does not redraw itself through this rule.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control40()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control38 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control38() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' Requests raised by the control with ID PasswordsPanel refresh RadGrid1 only.
        __ctrl.AjaxControlID = "PasswordsPanel"
        Me.__BuildControl__control39(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control43 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control43() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' Both grids use the default Block mode in this setting.
        __ctrl.ControlID = "RadGrid1"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control44 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control44() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' RadGrid2 is the second target of the AddAuditLink rule.
        __ctrl.ControlID = "RadGrid2"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control42 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control42(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' RadGrid1 is added before RadGrid2.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control43()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control44()
        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControl__control41 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control41() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' Requests from AddAuditLink redraw both grids and leave the link itself unchanged.
        __ctrl.AjaxControlID = "AddAuditLink"
        Me.__BuildControl__control42(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control47 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control47() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' RadGrid2 is the first target of the MaskedPasswordButton rule, with the default render
        ' mode.
        __ctrl.ControlID = "RadGrid2"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control48 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control48() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' RecentActivityPanel uses the default mode here, while the RadAjaxManager1 setting wraps
        ' it inline.
        __ctrl.ControlID = "RecentActivityPanel"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control46 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control46(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' Two targets: RadGrid2, then RecentActivityPanel.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control47()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control48()
        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControl__control45 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control45() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' Requests from MaskedPasswordButton refresh RadGrid2 and RecentActivityPanel, not
        ' RadGrid1.
        __ctrl.AjaxControlID = "MaskedPasswordButton"
        Me.__BuildControl__control46(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control51 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control51() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' TheValue is the only control GetValueButton refreshes, so a request from that button
        ' leaves both grids untouched.
        __ctrl.ControlID = "TheValue"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control50 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control50(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' A single target is added.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control51()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control49 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control49() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' GetValueButton starts this rule; its only target is TheValue.
        __ctrl.AjaxControlID = "GetValueButton"
        Me.__BuildControl__control50(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control54 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control54() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' ExportButton, ExportHistoryButton, OneTimeAccessButton, ExportPermissionsButton and
        ' ExportPasswordStrengthButton each get a rule with exactly one target, RadGrid1, in the
        ' default render mode, each built from its own three builders.
        __ctrl.ControlID = "RadGrid1"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control53 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control53(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' Only RadGrid1 is added for ExportButton.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control54()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control52 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control52() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' Requests from ExportButton refresh RadGrid1 only.
        __ctrl.AjaxControlID = "ExportButton"
        Me.__BuildControl__control53(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control57 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control57() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' The same RadGrid1 target, here for ExportHistoryButton.
        __ctrl.ControlID = "RadGrid1"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control56 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control56(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control57()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control55 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' Requests from ExportHistoryButton refresh RadGrid1 only.
        __ctrl.AjaxControlID = "ExportHistoryButton"
        Me.__BuildControl__control56(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control60 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control60() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' RadGrid1 again, here for OneTimeAccessButton.
        __ctrl.ControlID = "RadGrid1"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control59 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control59(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control60()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control58 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' Requests from OneTimeAccessButton refresh RadGrid1 only.
        __ctrl.AjaxControlID = "OneTimeAccessButton"
        Me.__BuildControl__control59(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control63 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control63() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' RadGrid1 again, here for ExportPermissionsButton.
        __ctrl.ControlID = "RadGrid1"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control62 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control62(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control63()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control61 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control61() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' Requests from ExportPermissionsButton refresh RadGrid1 only.
        __ctrl.AjaxControlID = "ExportPermissionsButton"
        Me.__BuildControl__control62(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control66 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' RadGrid1 again, here for ExportPasswordStrengthButton.
        __ctrl.ControlID = "RadGrid1"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control65 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control65(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control66()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control64 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' Requests from ExportPasswordStrengthButton refresh RadGrid1 only.
        __ctrl.AjaxControlID = "ExportPasswordStrengthButton"
        Me.__BuildControl__control65(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control69 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control69() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' The combo box targets itself with an Inline wrapper; the other four targets in this
        ' setting keep the default mode.
        __ctrl.ControlID = "ListAdminActionsComboBox"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control70 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control70() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' RadGrid1 is the second target of the combo box rule.
        __ctrl.ControlID = "RadGrid1"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control71 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control71() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' PasswordListTitle uses the default mode here, although the RadAjaxManager1 setting wraps
        ' it inline.
        __ctrl.ControlID = "PasswordListTitle"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control72 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control72() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' GridHeaderInformation is refreshed only through this combo box rule among the settings
        ' here.
        __ctrl.ControlID = "GridHeaderInformation"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control73 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control73() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        ' APIInformation is likewise refreshed only through this rule among the settings here.
        __ctrl.ControlID = "APIInformation"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control68 builds the control Telerik.Web.UI.AjaxUpdatedControlsCollection.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control68(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' Five targets are added in this order: the combo box itself, RadGrid1, PasswordListTitle,
        ' GridHeaderInformation and APIInformation.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control69()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control70()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control71()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control72()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control73()
        __ctrl.Add(__ctrl5)

    End Sub

    '''<summary>
    '''__BuildControl__control67 builds the control Telerik.Web.UI.AjaxSetting.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control67() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()

        ' Requests raised by ListAdminActionsComboBox redraw the combo box together with the grid,
        ' the title and both information controls.
        __ctrl.AjaxControlID = "ListAdminActionsComboBox"
        Me.__BuildControl__control68(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control76 builds the control Telerik.Web.UI.AjaxUpdatedControl.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control76() As Global.Telerik.Web.UI.AjaxUpdatedControl

        ' Builds a single AjaxUpdatedControl for ListAdminActionsComboBox2. It becomes a refresh
        ' target only in whatever collection it is added to.
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "ListAdminActionsComboBox2"
        ' Inline wrapping, the same mode the first combo box uses for its own self-refresh.
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl

    End Function

End Class
End Namespace
