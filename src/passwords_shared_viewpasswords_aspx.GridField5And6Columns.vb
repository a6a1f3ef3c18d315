Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords
    
    '''<summary>
    '''__BuildControl__control359 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control359() As System.Web.UI.DataBoundLiteralControl
        ' Builds the Field 5 clipboard markup with four fixed strings and three bound slots,
        ' rendered alternately. The HTML reads: static 0, display value, static 1, inner div id,
        ' static 2, commandargument, static 3.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.DataBoundLiteralControl(4, 3)
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        
        ' Static 0 opens the outer container div and leaves its display value open for bound slot
        ' 0.
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        
        ' Static 1 ends the style attribute and opens the inner div, whose id value comes from
        ' bound slot 1 between single quotes.
        __ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        
        ' Static 2 closes the id and writes clipValue as an empty attribute in the markup. It then
        ' opens commandargument, whose value is filled from bound slot 2.
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        
        ' Static 3 closes commandargument, adds the fixed tooltip, and closes both divs.
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        
        ' The three slots stay unset until the grid binds the row and this handler runs.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control359
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97130, 650, False})
        
        Return __ctrl
        
    End Function
    
    Public Sub __DataBind__control359(ByVal sender As Object, ByVal e As System.EventArgs)
        
        'Begin Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE STARTS]
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' Container is the row's GridItem. DataBinder.Eval on its DataItem and Me.Eval read from
        ' the same row here.
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' An empty or null field hides the outer div with display none, and any value shows it as
        ' block. The Field 5 button's Visible test uses the same condition, so the copy control
        ' and the button appear together.
        target.SetDataBoundString(0, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        
        ' The inner div id is the HTML-encoded PasswordID, so for PasswordID 8 the tag renders as
        ' id='8'.
        target.SetDataBoundString(1, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture))
        
        ' commandargument has five ¿-separated parts: the fixed text GenericField5Password, then
        ' encoded Title, encoded Description, PasswordID and encoded UserName. With Title "Bank",
        ' Description "pin", PasswordID 8 and UserName "ann", it renders
        ' "GenericField5Password¿Bank¿pin¿8¿ann".
        target.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField5Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        
        'End Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE ENDS]
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control355 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control355(ByVal __ctrl As System.Web.UI.Control)
        
        ' Builds the Field 5 password cell: leading whitespace, then the password button with its
        ' masked text, then the clipboard markup. Each AddParsedSubObject call appends to the
        ' cell, so this call order is the render order.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control356()
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        ' __BuildControl__control357 also wires the handler that fills hiddenValues and drops the
        ' button for an empty field.
        __ctrl2 = Me.__BuildControl__control357()
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
        __ctrl3 = Me.__BuildControl__control359()
        __parser.AddParsedSubObject(__ctrl3)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control354 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control354() As Telerik.Web.UI.GridTemplateColumn
        
        ' Defines the Field 5 password column. CompiledBindableTemplateBuilder calls
        ' __BuildControl__control355 for each row, so each row's controls bind to that row's own
        ' data item.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control355, Nothing)
        
        __ctrl.DataField = "GenericField5"
        
        ' The same text is the first commandargument part written by __DataBind__control359, so
        ' the rendered value names this column.
        __ctrl.UniqueName = "GenericField5Password"
        
        ' Sorting and filtering act on the raw GenericField5 value, not on the masked text shown
        ' in the cell.
        __ctrl.SortExpression = "GenericField5"
        
        __ctrl.HeaderText = "Field 5"
        
        __ctrl.DataType = GetType(String)
        
        ' Because AutoPostBackOnFilter is on, entered filter text posts back at once and is
        ' applied with the Contains function set on the next line.
        __ctrl.AutoPostBackOnFilter = true
        
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control362 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control362() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        ' Builds the opening of the Field 5 launch link with three fixed strings and two bound
        ' slots. Static 0 ends inside MM_openBrWindow(', so slot 0 lands in a single-quoted script
        ' string. Static 1 closes the call and opens the display style for slot 1.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        
        ' Static 2 closes the start tag only. The anchor stays open until the literal from
        ' __BuildControl__control364, so the icon added in between becomes the link's content.
        __ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        
        ' The two slots stay unset until the grid binds the row and this handler runs.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control362
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98389, 289, False})
        
        Return __ctrl
        
    End Function
    
    Public Sub __DataBind__control362(ByVal sender As Object, ByVal e As System.EventArgs)
        
        'Begin Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE STARTS]
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' JavaScriptHrefArgument turns the value into text escaped for the single-quoted script
        ' string inside the javascript: href.
        target.SetDataBoundString(0, JavaScriptHrefArgument(Me.Eval("GenericField5")))
        
        ' An empty field sets display to none, hiding the anchor and the icon inside it.
        ' __DataBinding__control365 shows the spacer in exactly that case, so each row shows
        ' either the link or the spacer.
        target.SetDataBoundString(1, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        
        'End Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE ENDS]
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control363 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control363() As System.Web.UI.WebControls.Image
        ' Builds the Field 5 launch icon. ApplyStyleSheetSkin comes first so that the ID, border,
        ' URL and style set after it take precedence over any theme skin.
        Dim __ctrl As System.Web.UI.WebControls.Image
        
        __ctrl = New System.Web.UI.WebControls.Image
        
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LaunchURLImageGen5"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The leading "/" makes this path resolve from the site root, not through the application
        ' path.
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        __ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control363
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98731, 257, False})
        
        Return __ctrl
        
    End Function
    
    Public Sub __DataBinding__control363(ByVal sender As Object, ByVal e As System.EventArgs)
        
        'Begin classic binding
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' The tooltip is the HTML-encoded field value, set again each time the row binds.
        target.Attributes("title") = System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString()), System.Globalization.CultureInfo.CurrentCulture)
        
        'End classic binding
    End Sub
    
    '''<summary>
    '''__BuildControl__control364 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control364() As System.Web.UI.LiteralControl
        ' Builds the literal that closes the anchor opened by __BuildControl__control362. It has
        ' no bound parts, so its text is identical for every row.
        Dim __ctrl As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl
        
        __ctrl.TemplateControl = Me
        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98988, 89, True})
        
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control365 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control365() As System.Web.UI.WebControls.Image
        ' Builds the spacer image that takes the link's place for an empty field. Its "~/" URL
        ' resolves against the application root through TemplateControl.
        Dim __ctrl As System.Web.UI.WebControls.Image
        
        __ctrl = New System.Web.UI.WebControls.Image
        
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "URLFillerGen5"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Attributes("title") = ""
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control365
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99077, 248, False})
        
        Return __ctrl
        
    End Function
    
    Public Sub __DataBinding__control365(ByVal sender As Object, ByVal e As System.EventArgs)
        
        'Begin classic binding
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' Visible only for an empty or null field, the inverse of the anchor's display test. The
        ' spacer is left out of the HTML when a value exists, while the anchor is always written
        ' and only hidden by CSS. CType parses the strings "True" and "False".
        target.Visible = CType(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString()) = "", "True", "False"),Boolean)
        
        'End classic binding
    End Sub
    
    '''<summary>
    '''__BuildControl__control366 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control366() As System.Web.UI.LiteralControl
        ' Builds the trailing whitespace literal that ends the URL cell.
        Dim __ctrl As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl
        
        __ctrl.TemplateControl = Me
        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99325, 42, True})
        
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control361 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control361(ByVal __ctrl As System.Web.UI.Control)
        
        ' Assembles the Field 5 URL cell in this order: anchor opening, icon, anchor close,
        ' spacer, trailing whitespace. Moving the icon after the closing literal would put it
        ' outside the link.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control362()
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control363()
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control364()
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As System.Web.UI.WebControls.Image
        __ctrl4 = Me.__BuildControl__control365()
        __parser.AddParsedSubObject(__ctrl4)
        
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control366()
        __parser.AddParsedSubObject(__ctrl5)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control360 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control360() As Telerik.Web.UI.GridTemplateColumn
        
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        
        ' Each row's URL cell comes from __BuildControl__control361, so the link, icon and spacer
        ' are created again for every item.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control361, Nothing)
        
        __ctrl.DataField = "GenericField5"
        
        ' A third UniqueName for GenericField5. The data field and the "Field 5" header are shared
        ' with the other Field 5 columns, so only this name tells them apart.
        __ctrl.UniqueName = "GenericField5URL1"
        
        __ctrl.SortExpression = "GenericField5"
        
        __ctrl.HeaderText = "Field 5"
        
        __ctrl.DataType = GetType(String)
        
        __ctrl.AutoPostBackOnFilter = true
        
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        
        ' The header and cells are centred, unlike the Field 5 password and hyperlink columns.
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control369 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control369() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        ' Builds the Field 5 text-hyperlink variant, where the field value is both the script
        ' argument in slot 0 and the visible link text in slot 1. Static 2 closes the anchor, and
        ' there is no display slot, so the anchor renders even for an empty value.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        
        __ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control369
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99767, 471, False})
        
        Return __ctrl
        
    End Function
    
    Public Sub __DataBind__control369(ByVal sender As Object, ByVal e As System.EventArgs)
        
        'Begin Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE STARTS]
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' The script argument uses the same JavaScriptHrefArgument encoding as the URL column.
        target.SetDataBoundString(0, JavaScriptHrefArgument(Me.Eval("GenericField5")))
        
        ' The link text is &nbsp; for an empty or null value, because DBNull turns into an empty
        ' string through ToString. Otherwise it is the HTML-encoded value. The same value is
        ' encoded once for the script and once for HTML.
        target.SetDataBoundString(1, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString()) Is DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField5"))), System.Globalization.CultureInfo.CurrentCulture))
        
        'End Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE ENDS]
        
    End Sub
    
    ''' <summary>
    ''' Convert.ToString gives an empty string for Nothing or DBNull, so the encoding always gets a
    ''' string. JavaScriptStringEncode escapes quotes, backslashes and control characters, and each
    ''' % then becomes %25. The browser's percent-decoding of the javascript: URL turns %25 back
    ''' into %, so "50%" is written as "50%25" and the script receives "50%". Unlike
    ''' ToScriptHrefArgument, the result is not HTML-attribute-encoded.
    ''' </summary>
    Private Function JavaScriptHrefArgument(ByVal value As Object) As String
        Return System.Web.HttpUtility.JavaScriptStringEncode(System.Convert.ToString(value, System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "%25")
    End Function
    
    '''<summary>
    '''__BuildControl__control368 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control368(ByVal __ctrl As System.Web.UI.Control)
        
        ' The hyperlink cell holds only the one data-bound literal, which carries the whole
        ' anchor.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control369()
        __parser.AddParsedSubObject(__ctrl1)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control367 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control367() As Telerik.Web.UI.GridTemplateColumn
        
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        
        ' CompiledBindableTemplateBuilder calls __BuildControl__control368 for every row's
        ' hyperlink cell.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control368, Nothing)
        
        __ctrl.DataField = "GenericField5"
        
        ' A fourth UniqueName for GenericField5. Header, data field and filter match the URL
        ' column, but there is no centring.
        __ctrl.UniqueName = "GenericField5URL2"
        
        __ctrl.SortExpression = "GenericField5"
        
        __ctrl.HeaderText = "Field 5"
        
        __ctrl.DataType = GetType(String)
        
        __ctrl.AutoPostBackOnFilter = true
        
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control370 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control370() As Telerik.Web.UI.GridDateTimeColumn
        
        ' Defines the Field 5 date column, which reads GenericField5 as Date instead of text.
        ' ConvertEmptyStringToNull makes an empty string count as null.
        Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn
        
        __ctrl.DataField = "GenericField5"
        
        __ctrl.UniqueName = "GenericField5Date"
        
        __ctrl.SortExpression = "GenericField5"
        
        __ctrl.HeaderText = "Field 5"
        
        __ctrl.DataType = GetType(Date)
        
        __ctrl.ConvertEmptyStringToNull = true
        
        ' Item and header are both fixed at 140 px so they line up. The filter box below is 110
        ' px, inside that width.
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0R, System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.AutoPostBackOnFilter = true
        
        ' Filtering posts back automatically and uses Contains, the same default as the text
        ' columns.
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control373 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control373() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        ' Builds the plain-text Field 6 cell: one bound slot between two whitespace strings.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        
        __ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control373
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101159, 219, False})
        
        Return __ctrl
        
    End Function
    
    Public Sub __DataBind__control373(ByVal sender As Object, ByVal e As System.EventArgs)
        
        'Begin Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE STARTS]
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' An empty or null value renders &nbsp;, so the cell is never empty. Anything else is
        ' HTML-encoded before output.
        target.SetDataBoundString(0, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField6").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField6").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        
        'End Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE ENDS]
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control372 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control372(ByVal __ctrl As System.Web.UI.Control)
        
        ' The plain Field 6 cell holds only the single data-bound literal.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control373()
        __parser.AddParsedSubObject(__ctrl1)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control371 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control371() As Telerik.Web.UI.GridTemplateColumn
        
        ' Defines the plain Field 6 column, whose UniqueName is the data field name itself. It is
        ' built per row by __BuildControl__control372.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control372, Nothing)
        
        __ctrl.DataField = "GenericField6"
        
        __ctrl.UniqueName = "GenericField6"
        
        __ctrl.SortExpression = "GenericField6"
        
        __ctrl.HeaderText = "Field 6"
        
        __ctrl.DataType = GetType(String)
        
        __ctrl.AutoPostBackOnFilter = true
        
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control376 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control376() As System.Web.UI.LiteralControl
        ' Builds the leading whitespace that comes before the Field 6 password button in each
        ' cell.
        Dim __ctrl As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl
        
        __ctrl.TemplateControl = Me
        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101825, 46, True})
        
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control378 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control378() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        
        ' Holds the masked text inside the Field 6 password button. Its one static slot is never
        ' set, so it renders only the bound MaskPassword result.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control378
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102666, 51, False})
        
        Return __ctrl
        
    End Function
    
    Public Sub __DataBind__control378(ByVal sender As Object, ByVal e As System.EventArgs)
        
        'Begin Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE STARTS]
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' The button shows MaskPassword's result for GenericField6, never the stored value itself.
        target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("GenericField6").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        
        'End Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE ENDS]
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control377 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control377() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        Dim __parser As System.Web.UI.IParserAccessor
        
        ' Builds the Field 6 password button. ApplyStyleSheetSkin comes before the explicit ID,
        ' CSS class, tooltip, click script and style, so those override any theme skin.
        __ctrl = New System.Web.UI.WebControls.LinkButton
        
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaskedGenericField6Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        ' The trailing "return false;" stops the postback, so a click only runs
        ' initiateShowHidePassword with the button's id and its current inner HTML, which is the
        ' masked text.
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control378()
        ' The masked literal is parsed in as the button's child, so after binding it becomes the
        ' button's content.
        __parser.AddParsedSubObject(__ctrl1)
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control377
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101871, 863, False})
        
        Return __ctrl
        
    End Function
    
    Public Sub __DataBinding__control377(ByVal sender As Object, ByVal e As System.EventArgs)
        
        'Begin classic binding
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton = CType(sender,System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' hiddenValues holds seven ¿-separated values: PasswordID, encoded Title, an empty slot,
        ' masked value, GetPasswordStrengthText2 result, encoded UserName, encoded Description.
        ' For PasswordID 5, Title "VPN", UserName "kim" and Description "lab", the string starts
        ' "5¿VPN¿¿" and ends "¿kim¿lab".
        target.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField6").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField6").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture)
        
        ' An empty or null field makes the button invisible, which leaves it out of the HTML.
        ' __DataBind__control379 hides the clipboard div under the same condition.
        target.Visible = CType(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField6").ToString()) = "", "false", "true"),Boolean)
        
        'End classic binding
    End Sub
    
    '''<summary>
    '''__BuildControl__control379 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control379() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        ' Builds the Field 6 clipboard markup with four fixed strings and three bound slots:
        ' display value, inner div id and commandargument, rendered between the static parts in
        ' that order.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(4, 3)
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        
        __ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control379
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102734, 650, False})
        
        Return __ctrl
        
    End Function
    
    Public Sub __DataBind__control379(ByVal sender As Object, ByVal e As System.EventArgs)
        
        'Begin Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE STARTS]
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' An empty field gives display none, and any value gives block, matching the button's
        ' visibility.
        target.SetDataBoundString(0, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField6").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        
        ' The inner div id is the HTML-encoded PasswordID, so it differs from row to row.
        target.SetDataBoundString(1, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture))
        
        ' For Title "VPN", Description "lab", PasswordID 5 and UserName "kim", commandargument
        ' becomes "GenericField6Password¿VPN¿lab¿5¿kim". The first part equals this column's
        ' UniqueName.
        target.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField6Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        
        'End Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE ENDS]
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control375 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control375(ByVal __ctrl As System.Web.UI.Control)
        
        ' Builds the Field 6 password cell in render order: whitespace, password button, clipboard
        ' markup.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control376()
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control377()
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
        __ctrl3 = Me.__BuildControl__control379()
        __parser.AddParsedSubObject(__ctrl3)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control374 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control374() As Telerik.Web.UI.GridTemplateColumn
        
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        
        ' CompiledBindableTemplateBuilder calls __BuildControl__control375 for each row's password
        ' cell.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control375, Nothing)
        
        __ctrl.DataField = "GenericField6"
        
        __ctrl.UniqueName = "GenericField6Password"
        
        ' Sorting and filtering use the raw GenericField6 value, not the masked text.
        __ctrl.SortExpression = "GenericField6"
        
        __ctrl.HeaderText = "Field 6"
        
        __ctrl.DataType = GetType(String)
        
        __ctrl.AutoPostBackOnFilter = true
        
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control382 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control382() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        ' Builds the opening of the Field 6 launch link. Slot 0 sits inside the single-quoted
        ' MM_openBrWindow argument, slot 1 is the display value, and the anchor stays open until
        ' __BuildControl__control384's literal.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        
        __ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control382
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103993, 289, False})
        
        Return __ctrl
        
    End Function
    
    Public Sub __DataBind__control382(ByVal sender As Object, ByVal e As System.EventArgs)
        
        'Begin Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE STARTS]
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' Slot 0 is whatever LaunchUrlArgument returns for the field value. The Field 4 and Field
        ' 5 versions of this slot use ToScriptHrefArgument and JavaScriptHrefArgument instead.
        target.SetDataBoundString(0, LaunchUrlArgument(Me.Eval("GenericField6")))
        
        ' An empty field hides the anchor and its icon. __DataBinding__control385 shows the spacer
        ' in exactly that case.
        target.SetDataBoundString(1, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField6").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        
        'End Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE ENDS]
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control383 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control383() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        
        ' Builds the Field 6 launch icon. Properties set after ApplyStyleSheetSkin override any
        ' theme skin, and the "/" path resolves from the site root.
        __ctrl = New System.Web.UI.WebControls.Image
        
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LaunchURLImageGen6"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        __ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control383
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104335, 257, False})
        
        Return __ctrl
        
    End Function
    
    Public Sub __DataBinding__control383(ByVal sender As Object, ByVal e As System.EventArgs)
        
        'Begin classic binding
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' The tooltip is the HTML-encoded GenericField6 value.
        target.Attributes("title") = System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField6").ToString()), System.Globalization.CultureInfo.CurrentCulture)
        
        'End classic binding
    End Sub
    
    '''<summary>
    '''__BuildControl__control384 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control384() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl
        
        __ctrl.TemplateControl = Me
        ' Closes the anchor. Because it is added after the icon, the icon is the link's only
        ' visible content.
        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104592, 89, True})
        
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control385 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control385() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        
        ' Builds the Field 6 spacer. Its "~/" URL resolves from the application root, and its
        ' empty title gives no tooltip.
        __ctrl = New System.Web.UI.WebControls.Image
        
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "URLFillerGen6"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Attributes("title") = ""
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control385
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104681, 248, False})
        
        Return __ctrl
        
    End Function
    
    Public Sub __DataBinding__control385(ByVal sender As Object, ByVal e As System.EventArgs)
        
        'Begin classic binding
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' Visible only for an empty or null field, so each row shows either the link or the
        ' spacer, never both.
        target.Visible = CType(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField6").ToString()) = "", "True", "False"),Boolean)
        
        'End classic binding
    End Sub
    
    '''<summary>
    '''__BuildControl__control386 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control386() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl
        
        __ctrl.TemplateControl = Me
        ' Trailing whitespace that ends the Field 6 URL cell.
        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104929, 42, True})
        
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control381 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control381(ByVal __ctrl As System.Web.UI.Control)
        
        ' Assembles the Field 6 URL cell: anchor opening, icon, anchor close, spacer, whitespace.
        ' The icon must stay between the two anchor literals.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control382()
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control383()
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control384()
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As System.Web.UI.WebControls.Image
        __ctrl4 = Me.__BuildControl__control385()
        __parser.AddParsedSubObject(__ctrl4)
        
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control386()
        __parser.AddParsedSubObject(__ctrl5)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control380 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control380() As Telerik.Web.UI.GridTemplateColumn
        
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control381, Nothing)
        
        __ctrl.DataField = "GenericField6"
        
        ' Shares GenericField6 and the "Field 6" header with three other columns, so this
        ' UniqueName is what tells it apart.
        __ctrl.UniqueName = "GenericField6URL1"
        
        __ctrl.SortExpression = "GenericField6"
        
        __ctrl.HeaderText = "Field 6"
        
        __ctrl.DataType = GetType(String)
        
        __ctrl.AutoPostBackOnFilter = true
        
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        
        ' Centred header and cells, as in the other URL columns.
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control389 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control389() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor
        
        ' Builds the Field 6 text-hyperlink variant. The value is both the script argument and the
        ' visible text, and static 2 closes the anchor, which renders for every row.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        
        __ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control389
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105371, 471, False})
        
        Return __ctrl
        
    End Function
    
    Public Sub __DataBind__control389(ByVal sender As Object, ByVal e As System.EventArgs)
        
        'Begin Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE STARTS]
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        
        ' Uses the same LaunchUrlArgument result as the Field 6 URL column for the script
        ' argument.
        target.SetDataBoundString(0, LaunchUrlArgument(Me.Eval("GenericField6")))
        
        ' Shows &nbsp; for an empty or null value, otherwise the HTML-encoded value. Script and
        ' HTML each get their own encoding of the same field.
        target.SetDataBoundString(1, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField6").ToString()) Is DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField6").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField6"))), System.Globalization.CultureInfo.CurrentCulture))
        
        'End Page.DataBinder.GetDataItemCallback() [COMPILER GENERATED CODE ENDS]
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control388 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control388(ByVal __ctrl As System.Web.UI.Control)
        
        ' The hyperlink cell holds only the one data-bound literal carrying the whole anchor.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control389()
        __parser.AddParsedSubObject(__ctrl1)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control387 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control387() As Telerik.Web.UI.GridTemplateColumn
        
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        
        ' Built per row by __BuildControl__control388. Header, data field and filter match the URL
        ' column, but there is no centring.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control388, Nothing)
        
        __ctrl.DataField = "GenericField6"
        
        __ctrl.UniqueName = "GenericField6URL2"
        
        __ctrl.SortExpression = "GenericField6"
        
        __ctrl.HeaderText = "Field 6"
        
        __ctrl.DataType = GetType(String)
        
        __ctrl.AutoPostBackOnFilter = true
        
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control390 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control390() As Telerik.Web.UI.GridDateTimeColumn
        
        ' Defines the Field 6 date column, which reads GenericField6 as Date. An empty string
        ' counts as null through ConvertEmptyStringToNull.
        Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn
        
        __ctrl.DataField = "GenericField6"
        
        __ctrl.UniqueName = "GenericField6Date"
        
        __ctrl.SortExpression = "GenericField6"
        
        __ctrl.HeaderText = "Field 6"
        
        __ctrl.DataType = GetType(Date)
        
        __ctrl.ConvertEmptyStringToNull = true
        
        ' A fixed 140 px for item and header keeps them aligned, with a 110 px filter box inside.
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0R, System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.AutoPostBackOnFilter = true
        
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        
        Return __ctrl
        
    End Function
    
End Class
End Namespace
