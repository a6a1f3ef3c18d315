Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Fills the one data-bound slot of the literal inside the admin-area div when the row is
    ''' bound. The slot sits between two whitespace static strings. The row is read through the
    ''' binding container, so the cast throws if the literal is not inside a grid item.
    ''' </summary>
    Public Sub __DataBind__control510(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' Example: an empty Password field yields "&nbsp;", and a non-empty one yields
        ' MaskPassword's output. HtmlEncode of an empty string is still empty, so encoding does
        ' not change which branch wins. IIf is an ordinary function, so it evaluates both branches
        ' first and MaskPassword runs for every row, empty ones included.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString()) = "", "&nbsp;", MaskPassword(CStr(Me.Eval("Password")))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Makes a literal with two static strings and one data-bound string. It renders them
    ''' interleaved as static 0, bound 0, static 1. The DataBinding handler is attached here because
    ''' the slot has no value until the row is bound.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control510() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                ")
        __ctrl.SetStaticString(1, vbCrLf & "                                            ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control510
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138077, 239, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the admin-area div, which starts with Visible set to False. RenderControl writes
    ''' nothing for an invisible control, so this div produces output only if its flag is changed
    ''' after the template is instantiated.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control509() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "MaskedPasswordAdminAreaDiv"
        __ctrl.Visible = False
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control510()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' Adding the literal through IParserAccessor puts it in the div's Controls, so it is
        ' data-bound together with the div.
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138009, 313, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal that becomes the first child of ProvideAccessReasonFalseDiv, before the
    ''' show/hide link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control488() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133502, 50, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Single-slot literal that becomes the only child of MaskedPasswordButton. Only the bound slot
    ''' is filled, so the link's text is the masked value that the handler supplies.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control490() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control490
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 134228, 38, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the link text to MaskPassword of the row's Password field. Unlike the admin-area
    ''' literal, an empty password is not replaced by a non-breaking space.
    ''' </summary>
    Public Sub __DataBind__control490(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("Password").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the show/hide link for rows where no access reason is needed. ApplyStyleSheetSkin
    ''' runs before the explicit assignments, so those assignments override values from the page's
    ''' stylesheet theme. The client script receives the element's id and current inner HTML. It
    ''' ends with return false, which cancels the LinkButton's postback, so the toggle stays in the
    ''' browser.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control489() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.CssClass = "wordwrap"
        __ctrl.ID = "MaskedPasswordButton"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control490()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        ' The link's own DataBinding handler only writes the hiddenValues attribute. The child
        ' literal's handler supplies the text separately.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control489
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133552, 731, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds hiddenValues as seven fields joined by "¿": PasswordID, encoded Title, an
    ''' always-empty field, masked password, strength text, encoded UserName and encoded
    ''' Description. The string carries no field names, so each field's meaning is only its
    ''' position, and inserting a field shifts every later one. Example: ID 42, Title "A&amp;B",
    ''' UserName "bob" and an empty Description give "42¿A&amp;amp;B¿¿", then the mask, "¿", the
    ''' strength text and "¿bob¿".
    ''' </summary>
    Public Sub __DataBinding__control489(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("Password").ToString()), GetPasswordStrengthText2(Me.Eval("Password").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the copy-to-clipboard markup for the reasonless case from four static strings around
    ''' three bound slots. They render as static 0, bound 0, static 1, bound 1, static 2, bound 2,
    ''' static 3. Slot 0 is the CSS display value of the outer div, slot 1 the inner div's id, and
    ''' slot 2 its commandargument attribute. The clipValue attribute is always written empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control491() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.SetStaticString(0, vbCrLf & "                                                <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & vbCrLf & "                                                    <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control491
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 134283, 455, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Example: an empty Password renders "display: none", hiding the copy control for that row,
    ''' and any other value renders "display: block". The inner div's id is the encoded PasswordID,
    ''' so ids differ between rows only as far as PasswordID values differ.
    ''' </summary>
    Public Sub __DataBind__control491(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture))
        ' The commandargument has five "¿"-separated fields: the literal word Password, then
        ' Title, Description, PasswordID and UserName. This order differs from the seven-field
        ' hiddenValues on the link.
        target.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Wrapper div holding, in order, the whitespace literal, the show/hide link and the copy
    ''' markup. It is the template's first child, so the render method reaches it as Controls(0).
    ''' Its Visible flag is set at binding time from the session.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control487() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "ProvideAccessReasonFalseDiv"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control488()
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control489()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control491()
        __parser.AddParsedSubObject(__ctrl3)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control487
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133349, 1395, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Visible when the session's ProvideAccessReason value is anything other than the string
    ''' "True". IIf picks the string "False" or "True", and CBool turns it into a Boolean. Example:
    ''' a session value of "True" hides this div and shows ProvideAccessReasonTrueDiv. A missing or
    ''' "False" value does the reverse, so one of the pair is visible per row.
    ''' </summary>
    Public Sub __DataBinding__control487(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Visible = CBool(IIf(Session("ProvideAccessReason") = "True", "False", "True"))
    End Sub

    ''' <summary>
    ''' Whitespace literal placed first in ProvideAccessReasonTrueDiv.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control493() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 135085, 50, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Single-slot literal that becomes the text of MaskedPasswordButton2.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control495() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control495
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 135757, 38, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same text rule as the reasonless link: MaskPassword of the row's Password, with no
    ''' substitution for an empty value.
    ''' </summary>
    Public Sub __DataBind__control495(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("Password").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Link for rows that need an access reason. Its client click calls ProvideAccessReason with
    ''' the element id and the action 'View', then returns false, so the click itself causes no
    ''' postback. Its ID differs from MaskedPasswordButton, which lets both links exist in the same
    ''' grid item without an ID clash.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control494() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.CssClass = "wordwrap"
        __ctrl.ID = "MaskedPasswordButton2"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control495()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control494
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 135135, 677, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the same seven-field hiddenValues string as the reasonless link, in the same field
    ''' order. Keeping the two layouts identical means editing both handlers together.
    ''' </summary>
    Public Sub __DataBinding__control494(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("Password").ToString()), GetPasswordStrengthText2(Me.Eval("Password").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Copy markup for the reason-required case, made of three static strings around two bound
    ''' slots: the id, then a hiddenValues attribute. Its onclick calls ProvideAccessReason with
    ''' 'Copy' and returns false. It has no display slot, so unlike the reasonless copy markup it is
    ''' written even for an empty password.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control496() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.SetStaticString(0, vbCrLf & "                                                <div class=""multiple2"" id=""")
        __ctrl.SetStaticString(1, """ hiddenValues=""")
        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return false;"">" & vbCrLf & "                                            ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control496
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 135812, 480, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' This hiddenValues reuses the five-field copy layout (Password, Title, Description,
    ''' PasswordID, UserName), not the seven-field link layout, even though the attribute name
    ''' matches the links'.
    ''' </summary>
    Public Sub __DataBind__control496(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Counterpart of ProvideAccessReasonFalseDiv, reached by the render method as Controls(1). Its
    ''' visibility is the inverse of that div's.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control492() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "ProvideAccessReasonTrueDiv"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control493()
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control494()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control496()
        __parser.AddParsedSubObject(__ctrl3)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control492
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 134933, 1365, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Visible only when the session's ProvideAccessReason compares equal to the string "True". It
    ''' uses the same test as ProvideAccessReasonFalseDiv with the result strings swapped.
    ''' </summary>
    Public Sub __DataBinding__control492(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Visible = CBool(IIf(Session("ProvideAccessReason") = "True", "True", "False"))
    End Sub

    ''' <summary>
    ''' Literal for the hidden-password div, written as whitespace, the bound slot, two spaces, then
    ''' whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control498() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, vbCrLf & "                                               ")
        __ctrl.SetStaticString(1, "  " & vbCrLf & "                                                ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control498
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 136446, 303, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Example: an empty Password yields "&amp;nbsp;", otherwise MaskPassword's output. As with the
    ''' other IIf calls, both branches are evaluated for every row.
    ''' </summary>
    Public Sub __DataBind__control498(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString()) = "", "&nbsp;", MaskPassword(Me.Eval("Password").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Mask icon shown beside the masked text when passwords are hidden. The border is forced to
    ''' zero pixels, and the title attribute carries fixed explanatory text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control499() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaskImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-mask-16.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: text-top;")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "This password is intentially masked and hidden from all users.")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 136749, 201, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control500() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                               ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 136950, 49, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Div that renders instead of the two access-reason divs when Session("HidePasswords") is not
    ''' False. Its children are the masked-text literal, the mask image and trailing whitespace. It
    ''' is the template's third child, so the render method reaches it as Controls(2).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control497() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordHidden"
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control498()
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control499()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control500()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 136406, 599, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Leading literal of the checked-out div: the "Checked Out" label followed by two non-breaking
    ''' spaces.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control502() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                Checked Out&nbsp;&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137106, 73, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Info button for the checked-out state. Its ID is the TargetControlID of CheckedOutToolTip,
    ''' so renaming one without the other detaches the tooltip.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control503() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CheckedOutImage"
        __ctrl.ImageUrl = "/images/white-info-16.png"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: text-top;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137179, 173, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control504() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137352, 50, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Tooltip tied to CheckedOutImage by ID inside the same grid item, shown below the element. No
    ''' content child is added to it here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control505() As Telerik.Web.UI.RadToolTip
        Dim __ctrl As Telerik.Web.UI.RadToolTip = New Telerik.Web.UI.RadToolTip()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CheckedOutToolTip"
        __ctrl.TargetControlID = "CheckedOutImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        __ctrl.Sticky = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137402, 246, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control506() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137648, 46, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Checked-out div made of the label, info button, whitespace, tooltip and whitespace. As the
    ''' fourth child it renders as Controls(3) in every row, whatever the password settings. Its
    ''' visibility is not set in the template.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control501() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordCheckedOut"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control502()
        Dim __ctrl2 As System.Web.UI.WebControls.ImageButton
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As Telerik.Web.UI.RadToolTip
        Dim __ctrl5 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control503()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control504()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control505()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control506()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137062, 638, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text-only literal holding the "Requires Checkout" label between whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control508() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                Requires Checkout" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137842, 113, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Requires-checkout div, the template's fifth child, rendered as Controls(4) in every row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control507() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordRequiresCheckOut"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control508()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137792, 169, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Called once per grid item with that item's container. It creates six divs, adds them in a
    ''' fixed order, then replaces normal child rendering with __Render__control486. The render
    ''' method addresses the divs by index, so this order is a contract: 0 and 1 are the
    ''' access-reason divs, 2 the hidden-password div, 3 checked-out, 4 requires-checkout and 5 the
    ''' admin area. All six are added even though rendering chooses among them, so every DataBinding
    ''' handler runs for every row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control486(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control487()
        Dim __ctrl2, __ctrl3, __ctrl4, __ctrl5, __ctrl6 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control492()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control497()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control501()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control507()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControl__control509()
        __parser.AddParsedSubObject(__ctrl6)
        ' Once a render delegate is set, the container renders through it instead of its default
        ' child loop. A child in Controls that the delegate never calls RenderControl on produces
        ' no output.
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control486))
    End Sub

    ''' <summary>
    ''' Writes one row's cell markup, putting literal whitespace and tags between child renders.
    ''' When Session("HidePasswords") equals False, the two access-reason divs render and their
    ''' Visible flags pick one of them. Otherwise only the hidden-password div renders. The
    ''' checked-out, requires-checkout and admin-area divs follow in both cases.
    ''' </summary>
    Private Sub __Render__control486(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        ' Each BeginRenderTracing call is paired with an EndRenderTracing. The Begin opened at the
        ' end of either branch is closed by the End after End If, so moving writes across the If
        ' must keep the pairs balanced.
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 133262, 46, True})
        __w.Write(vbCrLf & "                                            ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 133308, 41, False})
        ' Session returns Object and the file turns on only Option Explicit, so this comparison
        ' with False is resolved at run time.
        If Session("HidePasswords") = False Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(0).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 134744, 189, True})
            ' The static markup written after each access-reason div includes a closing div tag. A
            ' row's tag structure therefore depends on these strings as well as on the child
            ' controls.
            __w.Write(vbCrLf & "                                            </div>" & vbCrLf & "                                                                                         " & vbCrLf & "                                            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(1).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 136298, 98, True})
            __w.Write(vbCrLf & "                                            </div>" & vbCrLf & "                                            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 136396, 10, False})
        Else
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(2).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 137005, 46, True})
            __w.Write(vbCrLf & "                                            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 137051, 11, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        ' From index 3 on, children render unconditionally, after whichever branch ran.
        parameterContainer.Controls(3).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 137700, 92, True})
        __w.Write(vbCrLf & "                                            " & vbCrLf & "                                            ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        parameterContainer.Controls(4).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 137961, 48, True})
        __w.Write(vbCrLf & vbCrLf & "                                            ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        ' Index 5 is the admin-area div, created with Visible set to False, so it writes nothing
        ' unless that flag was changed.
        parameterContainer.Controls(5).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 138322, 44, True})
        __w.Write(vbCrLf & vbCrLf & "                                        ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    ''' <summary>
    ''' Password column whose item template is built by __BuildControl__control486 for each row.
    ''' Passing Nothing as the second builder argument means no values are extracted back from the
    ''' template for two-way binding. DataField and UniqueName are both "Password", the same field
    ''' the template's handlers read.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control485() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control486), Nothing)
        __ctrl.HeaderText = "Password"
        __ctrl.UniqueName = "Password"
        __ctrl.DataField = "Password"
        __ctrl.AllowFiltering = False
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    ''' <summary>
    ''' Leading literal of the strength template: two spaces, then whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control513() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("  " & vbCrLf & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138683, 48, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Strength icon whose ImageUrl is filled in at binding time. It has a zero-pixel border and is
    ''' vertically aligned to the middle of the line.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control514() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordStrengthImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control514
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138731, 224, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Reads the row's PasswordStrength field through the container's DataItem and converts it to a
    ''' string. GetPasswordStrengthImage turns that into the image URL.
    ''' </summary>
    Public Sub __DataBinding__control514(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(GetPasswordStrengthImage(System.Web.UI.DataBinder.Eval(Container.DataItem, "PasswordStrength").ToString()), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control515() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138955, 42, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Template builder for the strength column: whitespace, the strength image, whitespace. No
    ''' render delegate is set, so the container renders these children in the order they are added.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control512(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control513()
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control514()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control515()
        __parser.AddParsedSubObject(__ctrl3)
    End Sub

    ''' <summary>
    ''' Strength column with filtering off. DataField and UniqueName are both "PasswordStrength".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control511() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control512), Nothing)
        __ctrl.HeaderText = "Password Strength"
        __ctrl.UniqueName = "PasswordStrength"
        __ctrl.DataField = "PasswordStrength"
        __ctrl.AllowFiltering = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Date column for LastUpdated with DataType DateTime. Item and header widths are both 165
    ''' pixels and the filter box is 140 pixels. Filter changes post back automatically using the
    ''' Contains function.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control516() As Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn = New Telerik.Web.UI.GridDateTimeColumn()
        __ctrl.DataField = "LastUpdated"
        __ctrl.HeaderText = "Password Last Updated"
        __ctrl.SortExpression = "LastUpdated"
        __ctrl.UniqueName = "LastUpdated"
        __ctrl.DataType = GetType(System.DateTime)
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(165, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(165, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal with TemplateControl set to the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control519() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                             ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139817, 47, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control521() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139904, 51, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Reset button whose CommandName is FilterAuditing. At binding time its CommandArgument
    ''' becomes the row's PasswordID, so the command it posts carries the row's identity.
    ''' OnClientClick runs ShowAuditingFiltering first, and because that script does not return
    ''' false, the postback still follows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control522() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ResetStatusImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CommandName = "FilterAuditing"
        __ctrl.OnClientClick = "ShowAuditingFiltering();"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control522
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139955, 307, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Both values come from the row. CommandArgument is PasswordID formatted with "{0}", so ID 42
    ''' becomes "42". ImageUrl is the row's ResetImage field as a string, so the icon can differ per
    ''' row.
    ''' </summary>
    Public Sub __DataBinding__control522(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.CommandArgument = System.Convert.ToString(String.Format("{0}", Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture)
        target.ImageUrl = System.Convert.ToString(Me.Eval("ResetImage").ToString(), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control523() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140262, 51, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Single-slot literal that becomes the body of ResetRadToolTip.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control525() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control525
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140502, 36, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Copies the row's ResetTooltip field, converted to a string, into the tooltip body.
    ''' </summary>
    Public Sub __DataBind__control525(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(Me.Eval("ResetTooltip").ToString(), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Tooltip tied to ResetStatusImage by ID. Unlike CheckedOutToolTip, it gets a content child:
    ''' the data-bound literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control524() As Telerik.Web.UI.RadToolTip
        Dim __ctrl As Telerik.Web.UI.RadToolTip = New Telerik.Web.UI.RadToolTip()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ResetRadToolTip"
        __ctrl.TargetControlID = "ResetStatusImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        __ctrl.Sticky = True
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control525()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140313, 246, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control526() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                             ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140559, 47, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' No-pending-reset div with the same layout as the checked-out div: whitespace, reset button,
    ''' whitespace, tooltip, whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control520() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "NoPendingReset"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control521()
        Dim __ctrl2 As System.Web.UI.WebControls.ImageButton
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As Telerik.Web.UI.RadToolTip
        Dim __ctrl5 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control522()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control523()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control524()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control526()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139864, 748, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control527() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140612, 46, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label literal "Queued" followed by two non-breaking spaces.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control529() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                Queued&nbsp;&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140696, 68, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Info button for a queued reset. The client first shows a popup saying the grids were
    ''' refreshed, then the click posts back with CommandName RefreshGridsPendingReset, since the
    ''' script does not return false. No CommandArgument is set, so the command carries no row
    ''' identity.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control530() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PendingResetImage"
        __ctrl.CommandName = "RefreshGridsPendingReset"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/white-info-16.png"
        __ctrl.OnClientClick = "displayPopupMessage('Grids have been refreshed.');"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140764, 268, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control531() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141032, 50, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Tooltip tied to PendingResetImage by ID, with no content child added.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control532() As Telerik.Web.UI.RadToolTip
        Dim __ctrl As Telerik.Web.UI.RadToolTip = New Telerik.Web.UI.RadToolTip()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PendingResetToolTip"
        __ctrl.TargetControlID = "PendingResetImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        __ctrl.Sticky = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141082, 215, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control533() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                             ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141297, 47, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Pending-reset div holding the Queued label, the info button, its tooltip and whitespace
    ''' between them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control528() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PendingReset"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control529()
        Dim __ctrl2 As System.Web.UI.WebControls.ImageButton
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As Telerik.Web.UI.RadToolTip
        Dim __ctrl5 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control530()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control531()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control532()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control533()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140658, 692, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Trailing whitespace literal with TemplateControl set to the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control534() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141350, 42, True})
        Return __ctrl
    End Function

End Class
End Namespace
