Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''Control __BuildControl__control296.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control296() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Only whitespace: a line break and 44 spaces that precede the masked button inside the
        ' Field 2 password cell.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")

                __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 79302, 46, true)

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control298.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control298() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' There is one static slot and one bound slot, and only the bound slot is written (by
        ' __DataBind__control298), so the literal renders just that value.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        ' This handler runs after the enclosing button's own DataBinding handler, because a
        ' control fires its DataBinding before binding its children.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control298

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 80143, 51, false)

        Return __ctrl
    End Function

    Public Sub __DataBind__control298(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        ' CType throws if the literal's binding container is not a GridItem, so this literal only
        ' works inside a grid row.
        container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' The literal's text is what MaskPassword returns for the Field 2 value, so the button's
        ' initial inner HTML is the masked form passed to initiateShowHidePassword as
        ' this.innerHTML.
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(Me.Eval("GenericField2").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control297.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control297() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

                __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The same ID repeats in every row; the grid item is the naming container, so each row's
        ' rendered client id still differs.
        __ctrl.ID = "MaskedGenericField2Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        ' Returning false from the client script cancels the LinkButton's postback, so showing or
        ' hiding happens on the client only.
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")

        ' Through IParserAccessor the bound literal becomes the button's child content, which
        ' renders as the link's inner text.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        '''<summary>
        '''Control __BuildControl__control298.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        '''
        Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control298()
        __parser.AddParsedSubObject(__ctrl2)
        ' The DataBinding handler is attached after the child literal is added. The button's
        ' handler still fires before the child's handler during the same row bind.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control297

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 79348, 863, false)

        Return __ctrl
    End Function

    Public Sub __DataBinding__control297(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' This uses the same seven-slot layout as the Field 1 button, with GenericField2 feeding
        ' the masked value and the strength text. For example, ID 7, Title "Bank", UserName
        ' "user1" and Description "Main" give "7¿Bank¿¿<masked>¿<strength>¿user1¿Main". Only
        ' Title, UserName and Description are HTML-encoded here.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()),"", MaskPassword(Me.Eval("GenericField2").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField2").ToString()), Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' CBool parses "false" and "true". An empty Field 2 gives "false", so the button is left
        ' out of the row's HTML entirely.
        __ctrl.Visible = CBool(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "false", "true"))
    End Sub

    '''<summary>
    '''Control __BuildControl__control299.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control299() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Four static pieces interleave with three bound slots: display value, inner div id, then
        ' commandargument.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)

                __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
        ' clipValue is written empty in the static markup; the bound string that follows fills
        ' commandargument.
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </di" & _
                "v>" & vbCrLf & "                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control299

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 80211, 650, false)

        Return __ctrl
    End Function

    Public Sub __DataBind__control299(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' The display rule matches the button's visibility rule. For example, Field 2 = "" renders
        ' style="display: none;" and any other value renders "block".
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' The inner div's id is the HTML-encoded PasswordID, so ID 7 renders id='7'.
        __ctrl.SetDataBoundString(1, Global.System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordID")), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' The first token equals the UniqueName of column control294, followed by Title,
        ' Description, PasswordID and UserName. For example,
        ' "GenericField2Password¿Bank¿Main¿7¿user1".
        __ctrl.SetDataBoundString(2, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField2Password", Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control295.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control295(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Children are added in render order; the three calls below decide the cell's HTML
        ' sequence.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        '''<summary>
        '''Control __BuildControl__control296.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        '''
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control296()
        __parser.AddParsedSubObject(__ctrl2)

                            
        '''<summary>
        '''Control __BuildControl__control297.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        '''
        Dim __ctrl3 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control297()
        ' The masked button sits between the leading whitespace and the clipboard container.
        __parser.AddParsedSubObject(__ctrl3)

        '''<summary>
        '''Control __BuildControl__control299.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        '''
        Dim __ctrl4 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control299()
        ' The clipboard container is added last, so its div follows the button in each row.
        __parser.AddParsedSubObject(__ctrl4)

    End Sub

    '''<summary>
    '''Control __BuildControl__control294.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control294() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()

                ' The builder control295 runs once per row to fill that row's cell. Nothing as the
                ' extract method means no two-way values are read back.
                __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control295), Nothing)
        __ctrl.DataField = "GenericField2"
        ' This column shares DataField and SortExpression with the plain Field 2 column but has
        ' its own UniqueName, which the grid requires to be distinct.
        __ctrl.UniqueName = "GenericField2Password"
        __ctrl.SortExpression = "GenericField2"
        __ctrl.HeaderText = "Field 2"
        __ctrl.DataType = GetType(String)
        ' With AutoPostBackOnFilter the filter box posts back by itself, applying a Contains match
        ' on GenericField2.
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control302.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control302() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Three static pieces surround two bound slots: the MM_openBrWindow argument and the
        ' display value that closes the style attribute.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

                __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & vbCrLf & "                                                ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control302

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81506, 289, false)

        Return __ctrl
    End Function

    Public Sub __DataBind__control302(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' The raw object from Me.Eval goes to ScriptUrlArgument, which turns Nothing or DBNull
        ' into "" before encoding instead of calling ToString on it.
        __ctrl.SetDataBoundString(0, ScriptUrlArgument(Me.Eval("GenericField2")))
        ' The anchor is always rendered; an empty Field 2 only hides it with display: none while
        ' the filler image from control305 appears.
        __ctrl.SetDataBoundString(1, Global.System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control303.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control303() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

                __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LaunchURLImageGen2"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The icon uses a site-root path, unlike the filler image's "~" path, which is resolved
        ' against the application root.
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        ' The handler sets the title per row, since the static markup gives the icon no title.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control303

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81848, 257, false)

        Return __ctrl
    End Function

    Public Sub __DataBinding__control303(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' The title is the HTML-encoded Field 2 value, so hovering the icon shows the text the
        ' anchor passes on.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField2").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control304.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control304() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This closes the anchor from control302, leaving the launch icon as the link's only
        ' content.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "          " & _
                "                              ")

                __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82105, 89, true)

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control305.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control305() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

                __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "URLFillerGen2"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        ' The filler carries an empty title, so hovering it shows no tooltip.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control305

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82194, 248, false)

        Return __ctrl
    End Function

    Public Sub __DataBinding__control305(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' This is the inverse of the anchor's display rule. "True" for an empty field means
        ' exactly one of anchor or filler is visible in each row; for example, Field 2 = "" gives
        ' a hidden anchor and a visible filler.
        __ctrl.Visible = CBool(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "True", "False"))
    End Sub

    '''<summary>
    '''Control __BuildControl__control306.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control306() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Trailing whitespace closes the URL1 cell after the filler image.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        ")

                __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82442, 42, true)

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control301.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control301(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Render order is anchor start, icon, anchor end, filler, whitespace.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        '''<summary>
        '''Control __BuildControl__control302.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        '''
        Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control302()
        __parser.AddParsedSubObject(__ctrl2)

                            
        '''<summary>
        '''Control __BuildControl__control303.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        '''
        Dim __ctrl3 As Global.System.Web.UI.WebControls.Image = Me.__BuildControl__control303()
        ' The icon must be added between control302 and control304 to end up inside the link.
        __parser.AddParsedSubObject(__ctrl3)

        '''<summary>
        '''Control __BuildControl__control304.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        '''
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control304()
        __parser.AddParsedSubObject(__ctrl4)

                            
        '''<summary>
        '''Control __BuildControl__control305.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        '''
        Dim __ctrl5 As Global.System.Web.UI.WebControls.Image = Me.__BuildControl__control305()
        ' The filler is added after the anchor is closed, so it is never part of the link.
        __parser.AddParsedSubObject(__ctrl5)

        '''<summary>
        '''Control __BuildControl__control306.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        '''
        Dim __ctrl6 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control306()
        __parser.AddParsedSubObject(__ctrl6)

    End Sub

    '''<summary>
    '''Control __BuildControl__control300.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control300() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()

                ' Each row's cell is filled by control301. Nothing as the extract method means no
                ' values are read back.
                __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control301), Nothing)
        __ctrl.DataField = "GenericField2"
        __ctrl.UniqueName = "GenericField2URL1"
        __ctrl.SortExpression = "GenericField2"
        __ctrl.HeaderText = "Field 2"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        ' Header and cells are centered, so the icon or filler sits in the middle of the cell.
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control309.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control309() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Three static pieces surround two bound slots: the script argument and the visible link
        ' text.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

                __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
        ' This anchor uses the GridHyperlink class and has no display style, so it is shown
        ' whatever Field 2 holds.
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return tr" & _
                "ue;"">" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(2, "</a>" & vbCrLf & "                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control309

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82956, 471, false)

        Return __ctrl
    End Function

    Public Sub __DataBind__control309(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' The href argument is built with the same ScriptUrlArgument encoding as the URL1 anchor.
        __ctrl.SetDataBoundString(0, ScriptUrlArgument(Me.Eval("GenericField2")))
        ' The empty test uses the unencoded string, and Or evaluates both sides. Field 2 = ""
        ' shows "&nbsp;" as the link text; "a&b" shows "a&amp;b" via the HtmlEncode Object
        ' overload.
        __ctrl.SetDataBoundString(1, Global.System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField2").ToString()) Is DBNull.Value Or System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField2").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField2"))), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Convert.ToString with CurrentCulture returns "" for Nothing and DBNull and formats dates in
    ''' the current culture. JavaScriptStringEncode escapes quotes and backslashes, then "%" becomes
    ''' "%25", and HtmlAttributeEncode runs last because the result sits in a double-quoted href.
    ''' For example, "50%off" becomes "50%25off", which the javascript: URL's percent-decoding turns
    ''' back into "50%off".
    ''' </summary>
    Private Function ScriptUrlArgument(ByVal value As Object) As String
        Return System.Web.HttpUtility.HtmlAttributeEncode(System.Web.HttpUtility.JavaScriptStringEncode(Global.System.Convert.ToString(value, Global.System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "%25"))
    End Function

    '''<summary>
    '''Control __BuildControl__control308.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control308(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        '''<summary>
        '''Control __BuildControl__control309.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        '''
        Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control309()
        __parser.AddParsedSubObject(__ctrl2)

    End Sub

    '''<summary>
    '''Control __BuildControl__control307.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control307() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()

                ' Each row's cell is filled by control308, which adds the single anchor literal
                ' from control309.
                __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control308), Nothing)
        __ctrl.DataField = "GenericField2"
        ' A second URL column over the same field under its own UniqueName. Unlike URL1, it sets
        ' no alignment and shows the value as link text rather than an icon.
        __ctrl.UniqueName = "GenericField2URL2"
        __ctrl.SortExpression = "GenericField2"
        __ctrl.HeaderText = "Field 2"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control310.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control310() As Global.Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridDateTimeColumn

        __ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn()

                __ctrl.DataField = "GenericField2"
        __ctrl.UniqueName = "GenericField2Date"
        __ctrl.SortExpression = "GenericField2"
        __ctrl.HeaderText = "Field 2"
        ' In Visual Basic, Date is the same type as DateTime, so this matches the Field 1 date
        ' column.
        __ctrl.DataType = GetType(Date)
        __ctrl.ConvertEmptyStringToNull = true
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The filter box is 110 px inside a 140 px column, leaving 30 px of the header cell beside
        ' it.
        __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control313.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control313() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Two static pieces surround one bound slot: the cell text sits between a line break with
        ' indentation and trailing whitespace.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

                __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                            ")
        __ctrl.SetStaticString(1, vbCrLf & "                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control313

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 84348, 219, false)

        Return __ctrl
    End Function

    Public Sub __DataBind__control313(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' An empty GenericField3 (including DBNull, whose ToString is "") renders "&nbsp;"; any
        ' other value is HTML-encoded. Both IIf branches are evaluated either way.
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "GenericField3").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField3").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control312.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control312(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        '''<summary>
        '''Control __BuildControl__control313.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        '''
        Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control313()
        __parser.AddParsedSubObject(__ctrl2)

    End Sub

    '''<summary>
    '''Control __BuildControl__control311.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control311() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()

                ' Plain text column for Field 3, built the same way as the Field 1 and Field 2
                ' text columns.
                __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control312), Nothing)
        __ctrl.DataField = "GenericField3"
        __ctrl.UniqueName = "GenericField3"
        __ctrl.SortExpression = "GenericField3"
        __ctrl.HeaderText = "Field 3"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control316.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control316() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Leading whitespace for a Field 3 cell, emitted before the content that follows it.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")

                __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 85014, 46, true)

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control318.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control318() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' There is one static and one bound slot; only the bound slot is written (by
        ' __DataBind__control318).
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control318

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 85854, 51, false)

        Return __ctrl
    End Function

    Public Sub __DataBind__control318(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' The literal's text is what MaskPassword returns for the Field 3 value, the same masking
        ' used for the Field 1 and Field 2 button text.
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(Me.Eval("GenericField3").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub


End Class
End Namespace
