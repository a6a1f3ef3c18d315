Namespace ASP
Partial Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '**********************************************************************************************************
    '**********************************************************************************************************
    '                                        Field 8
    '**********************************************************************************************************
    '**********************************************************************************************************

    Public Sub __DataBind__control422(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Handles DataBinding for the bound literal of the first Field 8 column. It fills two
        ' slots: the GenericField8 value as a script argument, and a CSS display value that hides
        ' the element when the field is empty.
        Dim Container As Telerik.Web.UI.GridItem
        ' CType throws InvalidCastException if this handler is attached to anything other than a
        ' DataBoundLiteralControl.
        Dim targetControl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' The binding container must be a Telerik GridItem, meaning the grid row the template was
        ' instantiated into. DataBinder.Eval below reads this row's DataItem.
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Me.Eval reads from the page's current data-binding context, so it only works while the
        ' grid is binding this row. EncodeForScriptUrlArgument makes the value fit inside a quoted
        ' JavaScript argument within an HTML attribute.
        targetControl.SetDataBoundString(0, EncodeForScriptUrlArgument(Me.Eval("GenericField8")))
        ' The choice between "none" and "block" depends only on whether the field's text is empty.
        ' HtmlEncode of "" is "", and DBNull.ToString() is also "", so both a database null and an
        ' empty string give "none". Any other text gives "block". A value that Eval returns as
        ' Nothing would throw at ToString.
        targetControl.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub


    ''' <summary>
    ''' Builds the globe image for the first Field 8 column. Its tooltip is filled in per row by
    ''' __DataBinding__control423.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control423() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LaunchURLImageGen8"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ' The path starts with "/", so it resolves from the site root rather than through "~" and
        ' the application root as the filler image does.
        ctrl.ImageUrl = "/images/black-internet-16.png"
        ctrl.Attributes("Style") = "vertical-align: text-top;"
        ' The handler is attached here, so the title is set during each row's data binding and not
        ' at construction.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control423
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 115657, 257, False)
        Return ctrl
    End Function
    ''' <summary>
    ''' Sets the image tooltip to the row's GenericField8 text after passing it through HtmlEncode.
    ''' An empty field gives an empty title.
    ''' </summary>
    Public Sub __DataBinding__control423(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim targetControl As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        targetControl.Attributes("title") = System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString()), System.Globalization.CultureInfo.CurrentCulture)
    End Sub


    ''' <summary>
    ''' Emits a closing &lt;/a&gt; tag plus layout whitespace. __BuildControl__control421 adds it
    ''' right after the launch image, so an anchor opened before that image encloses the image,
    ''' while the filler image added next lies outside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control424() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 115914, 89, True)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds a spacer image that stands in for the launch link in rows where Field 8 is empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control425() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLFillerGen8"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ' "~" is resolved against the application root when the image renders.
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.Attributes("title") = ""
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control425
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 116003, 248, False)
        Return ctrl
    End Function
    ''' <summary>
    ''' Makes the spacer visible only when the field is empty, the opposite of the link's display
    ''' rule in __DataBind__control422.
    ''' </summary>
    Public Sub __DataBinding__control425(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim targetControl As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' IIf returns the string "True" or "False", and assigning it to the Boolean Visible
        ' property converts it. For example, an empty field gives "True" and the spacer shows;
        ' "example.org" gives "False" and the spacer is hidden.
        targetControl.Visible = IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = "", "True", "False")
    End Sub


    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control426() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 116251, 42, True)
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills one row's cell for the first Field 8 column. The order of AddParsedSubObject calls is
    ''' the render order: bound literal, launch image, closing literal, spacer image, trailing
    ''' whitespace. Reordering them would move the image out of its anchor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control421(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim databoundliteralcontrol1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control422()
        __parser.AddParsedSubObject(databoundliteralcontrol1)
        Dim image1 As System.Web.UI.WebControls.Image = __BuildControl__control423()
        __parser.AddParsedSubObject(image1)
        Dim literalcontrol1 As System.Web.UI.LiteralControl = __BuildControl__control424()
        __parser.AddParsedSubObject(literalcontrol1)
        Dim image2 As System.Web.UI.WebControls.Image = __BuildControl__control425()
        __parser.AddParsedSubObject(image2)
        Dim literalcontrol2 As System.Web.UI.LiteralControl = __BuildControl__control426()
        __parser.AddParsedSubObject(literalcontrol2)
    End Sub

    ''' <summary>
    ''' Defines the first Field 8 column, which shows the value as a launch link. It filters by
    ''' substring and posts back as soon as the filter text changes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control420() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn
        ' The grid calls __BuildControl__control421 once for each item it renders. Passing Nothing
        ' as the second argument supplies no method for extracting values, so this template only
        ' displays data.
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control421), Nothing)
        ctrl.DataField = "GenericField8"
        ' All three Field 8 columns share DataField and SortExpression. Only UniqueName, here
        ' "GenericField8URL1", tells this one apart from "GenericField8URL2" and
        ' "GenericField8Date".
        ctrl.UniqueName = "GenericField8URL1"
        ctrl.SortExpression = "GenericField8"
        ctrl.HeaderText = "Field 8"
        ' Declaring the data type as String makes the Contains filter do a text match.
        ctrl.DataType = GetType(System.String)
        ctrl.AutoPostBackOnFilter = True
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        Return ctrl
    End Function

    '**********************************************************************************************************
    '**********************************************************************************************************
    '                                        Field 8
    '**********************************************************************************************************
    '**********************************************************************************************************

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control429() As System.Web.UI.DataBoundLiteralControl
        ' Creates a literal with three static strings and two bound slots. It renders static 0,
        ' bound 0, static 1, bound 1, static 2, giving a complete anchor whose href calls
        ' MM_openBrWindow with the field value and whose text is the field value.
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
        ' Closes the single-quoted script argument and the href attribute. It adds the
        ' GridHyperlink class and an onmouseover that clears the status text, then opens the link
        ' body where bound slot 1 goes.
        ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf &
            "                                                ")
        ctrl.SetStaticString(2, "</a>" & vbCrLf &
            "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control429
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 116693, 471, False)
        Return ctrl
    End Function
    ''' <summary>
    ''' Fills the href argument and the visible link text for the second Field 8 column.
    ''' </summary>
    Public Sub __DataBind__control429(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim targetControl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' This value lands between single quotes inside a javascript: URL. That is why it needs
        ' script-string escaping, protection from percent-decoding, and attribute encoding
        ' together.
        targetControl.SetDataBoundString(0, EncodeForScriptUrlArgument(Me.Eval("GenericField8")))
        ' Link text becomes "&nbsp;" when the field's text is empty, so the anchor still has
        ' content. Otherwise it is the HTML-encoded value, so "a<b" renders as "a&lt;b". Or
        ' evaluates both operands, so Eval runs on every row whichever side decides.
        targetControl.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) Is System.DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField8"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub


    ''' <summary>
    ''' The template for the second Field 8 column holds only the single bound literal that builds
    ''' the whole anchor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control428(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim databoundliteralcontrol1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control429()
        __parser.AddParsedSubObject(databoundliteralcontrol1)
    End Sub

    ''' <summary>
    ''' Same data settings as the first Field 8 column, but with a different UniqueName. No header
    ''' or item alignment is set, so cells keep the grid's default alignment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control427() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control428), Nothing)
        ctrl.DataField = "GenericField8"
        ctrl.UniqueName = "GenericField8URL2"
        ctrl.SortExpression = "GenericField8"
        ctrl.HeaderText = "Field 8"
        ctrl.DataType = GetType(System.String)
        ctrl.AutoPostBackOnFilter = True
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return ctrl
    End Function

    '<asp:GridDateTimeColumn uniqueName="GenericField8Date" DataField="GenericField8" SortExpression="GenericField8" HeaderText="Field 8" DataType="System.DateTime" AutoPostBackOnFilter="true"  CurrentFilterFunction="Contains" >
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control430() As Telerik.Web.UI.GridDateTimeColumn
        Dim ctrl As Telerik.Web.UI.GridDateTimeColumn
        ctrl = New Telerik.Web.UI.GridDateTimeColumn
        ctrl.DataField = "GenericField8"
        ctrl.UniqueName = "GenericField8Date"
        ctrl.SortExpression = "GenericField8"
        ctrl.HeaderText = "Field 8"
        ctrl.DataType = GetType(System.DateTime)
        ctrl.ConvertEmptyStringToNull = True
        ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBackOnFilter = True
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return ctrl
    End Function

    '**********************************************************************************************************
    '**********************************************************************************************************
    '                                        Field 9
    '**********************************************************************************************************
    '**********************************************************************************************************

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control433() As System.Web.UI.DataBoundLiteralControl
        ' Two static strings of whitespace wrap one bound slot holding the encoded Field 9 text.
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            ")
        ctrl.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control433
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 118085, 219, False)
        Return ctrl
    End Function
    ''' <summary>
    ''' Writes the Field 9 text for a row, using "&amp;nbsp;" in place of an empty value so the cell
    ''' does not collapse.
    ''' </summary>
    Public Sub __DataBind__control433(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim targetControl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' An example: "R&D" renders as "R&amp;D", and an empty or DBNull field renders as
        ' "&nbsp;". Unlike the Field 8 link text, this path calls ToString before HtmlEncode.
        targetControl.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField9").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField9").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' The template for the plain Field 9 column holds only the bound literal from
    ''' __BuildControl__control433.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control432(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim databoundliteralcontrol1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control433()
        __parser.AddParsedSubObject(databoundliteralcontrol1)
    End Sub

    ''' <summary>
    ''' Defines the plain-text Field 9 column, filtered by substring with a postback on each filter
    ''' change.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control431() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control432), Nothing)
        ctrl.DataField = "GenericField9"
        ctrl.UniqueName = "GenericField9"
        ctrl.SortExpression = "GenericField9"
        ctrl.HeaderText = "Field 9"
        ctrl.DataType = GetType(System.String)
        ctrl.AutoPostBackOnFilter = True
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return ctrl
    End Function

    '**********************************************************************************************************
    '**********************************************************************************************************
    '                                        Field 9
    '**********************************************************************************************************
    '**********************************************************************************************************

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control436() As System.Web.UI.LiteralControl
        ' Leading whitespace placed before the show/hide link button in the Field 9 password
        ' template.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 118751, 46, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control438() As System.Web.UI.DataBoundLiteralControl
        ' One bound slot carries the link button's text. The only static slot is never set, so
        ' only the bound text appears.
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control438
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 119592, 51, False)
        Return ctrl
    End Function
    ''' <summary>
    ''' The button text is whatever MaskPassword returns for the row's Field 9 text, so the raw
    ''' value is not written into the link body here.
    ''' </summary>
    Public Sub __DataBind__control438(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim targetControl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        targetControl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("GenericField9").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub


    ''' <summary>
    ''' Builds the link that shows or hides the Field 9 value. Its text comes from the child
    ''' literal, and its hiddenValues attribute and visibility are set per row in
    ''' __DataBinding__control437.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control437() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As System.Web.UI.WebControls.LinkButton
        ctrl = New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaskedGenericField9Button"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        ' The client handler receives the link's id and current inner HTML. Returning false stops
        ' the browser from following the link, so no postback occurs on click.
        ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim parsedChildCtrl As System.Web.UI.DataBoundLiteralControl = __BuildControl__control438()
        ' Adding the bound literal as a parsed child makes its text the link's content, so the
        ' masked value is bound along with the button.
        CType(ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(parsedChildCtrl)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control437
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 118797, 863, False)
        Return ctrl
    End Function
    ''' <summary>
    ''' Packs the row's data into the hiddenValues attribute and hides the button when Field 9 is
    ''' empty.
    ''' </summary>
    Public Sub __DataBinding__control437(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim targetControl As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Joins seven values with "¿" in this fixed order: PasswordID (not encoded), encoded
        ' Title, an always-empty third slot, the masked value, the strength text, encoded
        ' UserName, and encoded Description. For example, ID 42, title "Mail", user "bob" and
        ' description "Inbox" give "42¿Mail¿¿<masked>¿<strength>¿bob¿Inbox". Readers split by
        ' position, so the order must not change.
        targetControl.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), "", MaskPassword(Me.Eval("GenericField9").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField9").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString)), System.Globalization.CultureInfo.CurrentCulture)
        ' As with the spacer image, a string is converted to Boolean. An empty field gives
        ' "false", hiding the button, and any text gives "true".
        targetControl.Visible = IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField9").ToString()) = "", "false", "true")
    End Sub


    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control439() As System.Web.UI.DataBoundLiteralControl
        ' Four static strings and three bound slots build a container. The bound slots supply its
        ' display value, the inner div's id, and the inner div's commandargument. clipValue is
        ' always written empty.
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(4, 3)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        ctrl.SetStaticString(1, ";"">" & vbCrLf &
            "                                                <div class=""multiple"" id='")
        ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf &
            "                                            </div>" & vbCrLf &
            "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control439
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 119660, 650, False)
        Return ctrl
    End Function
    ''' <summary>
    ''' Fills the clipboard container for one row: whether it shows, which id it carries, and what
    ''' data travels with it.
    ''' </summary>
    Public Sub __DataBind__control439(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim targetControl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Uses the same emptiness test as the button's visibility, so the copy element and the
        ' show/hide link appear together.
        targetControl.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField9").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        ' The inner div's id is the row's encoded PasswordID, which gives each row's copy element
        ' a distinct id as long as the IDs differ.
        targetControl.SetDataBoundString(1, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture))
        ' Joins five values with "¿": the fixed text "GenericField9Password" (equal to this
        ' column's UniqueName), encoded Title, encoded Description, the raw PasswordID, and
        ' encoded UserName. This order differs from hiddenValues, which puts UserName before
        ' Description, so each reader must use its own positions.
        targetControl.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField9Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub


    ''' <summary>
    ''' Render order of the Field 9 password cell: whitespace, then the show/hide link button, then
    ''' the clipboard container.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control435(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim literalcontrol1 As System.Web.UI.LiteralControl = __BuildControl__control436()
        __parser.AddParsedSubObject(literalcontrol1)
        Dim linkbutton1 As System.Web.UI.WebControls.LinkButton = __BuildControl__control437()
        __parser.AddParsedSubObject(linkbutton1)
        Dim databoundliteralcontrol1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control439()
        __parser.AddParsedSubObject(databoundliteralcontrol1)
    End Sub

    ''' <summary>
    ''' Defines the password-style Field 9 column. Its UniqueName is repeated as the first field of
    ''' the clipboard commandargument.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control434() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control435), Nothing)
        ctrl.DataField = "GenericField9"
        ctrl.UniqueName = "GenericField9Password"
        ctrl.SortExpression = "GenericField9"
        ctrl.HeaderText = "Field 9"
        ctrl.DataType = GetType(System.String)
        ctrl.AutoPostBackOnFilter = True
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds an anchor whose href calls MM_openBrWindow with the Field 9 value and whose inline
    ''' display style comes from bound slot 1. The last static string ends without closing the
    ''' anchor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control442() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        ctrl.SetStaticString(2, ";"">" & vbCrLf &
            "                                                ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control442
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 120919, 289, False)
        Return ctrl
    End Function
    ''' <summary>
    ''' Fills the script argument and the display value for the Field 9 launch anchor. An empty
    ''' field sets display to none.
    ''' </summary>
    Public Sub __DataBind__control442(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim targetControl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(targetControl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Encoded the same way as the Field 8 links, because this value also lands inside a
        ' single-quoted argument in a javascript: href.
        targetControl.SetDataBoundString(0, EncodeForScriptUrlArgument(Me.Eval("GenericField9")))
        targetControl.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField9").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub


    ''' <summary>
    ''' Builds the globe image for Field 9 on the same pattern as LaunchURLImageGen8, with its own
    ''' ID and its own binding handler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control443() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LaunchURLImageGen9"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "/images/black-internet-16.png"
        ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control443
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 121261, 257, False)
        Return ctrl
    End Function

    ''' <summary>
    ''' Turns a value into text that can sit in a single-quoted JavaScript string inside a
    ''' javascript: href attribute. The steps are: convert to a string, escape for JavaScript,
    ''' replace "%" with "%25" so the browser's percent-decoding of the URL restores the original
    ''' "%", then attribute-encode. For example, "50%" becomes "50%25", which runs as "50%". Nothing
    ''' becomes an empty string.
    ''' </summary>
    Private Function EncodeForScriptUrlArgument(ByVal value As Object) As String
        Return System.Web.HttpUtility.HtmlAttributeEncode(System.Web.HttpUtility.JavaScriptStringEncode(System.Convert.ToString(value, System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "%25"))
    End Function

End Class
End Namespace
