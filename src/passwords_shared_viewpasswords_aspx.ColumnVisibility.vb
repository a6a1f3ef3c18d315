Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Builds the full-size Ajax panel that holds the page's main content and fills it with
    ''' children in a fixed sequence: a text box, a loading image, three image buttons, a link
    ''' button, a code block and five nested Ajax panels, with a literal between each pair. Each
    ''' child comes from its own builder method. To change a child, edit its builder; to change the
    ''' order or add a child, edit this method.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel()
        ' The page field is set to the new instance before any property is configured. Page code
        ' that reaches MainPanel therefore sees the same object that is added to the control tree.
        ' Without this line the field would stay Nothing.
        Me.MainPanel = __ctrl
        ' The skin is applied first so that the stylesheet-theme skin supplies only defaults. The
        ' ID, size and CSS class set on the following lines then override any value the skin gives
        ' the same properties. If this call moved below them, the skin would win.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"
        ' Both dimensions are 100.0 with UnitType.Percentage, so the panel stretches to fill its
        ' container. A pixel unit here would give it a fixed size instead.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control123()
        ' Children are handed to the panel through its IParserAccessor interface as parsed
        ' content. They are attached, and later rendered, in exactly the order of the calls below.
        ' Swapping two of these pairs swaps their position in the page output.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        ' The member is named as a combo box, but the builder returns a RadTextBox and the local
        ' is typed to match. Changing the control type means changing both the builder and this
        ' declaration.
        Dim __ctrl2 As Global.Telerik.Web.UI.RadTextBox = Me.__BuildControlRadComboBox1()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control124()
        __parser.AddParsedSubObject(__ctrl3)
        ' The loading image is attached between the text box and the first image button. Its place
        ' in the markup follows purely from where this call sits in the sequence.
        Dim __ctrl4 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlLoadingAnimation()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control125()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.WebControls.ImageButton = Me.__BuildControlSearchButton()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control126()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.WebControls.ImageButton = Me.__BuildControlEraseButton()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control127()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As Global.System.Web.UI.WebControls.ImageButton = Me.__BuildControlImg1()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control128()
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton2()
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control130()
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock2()
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control153()
        __parser.AddParsedSubObject(__ctrl15)
        ' Five nested RadAjaxPanel children follow, alternating with literals. There are two
        ' toolbar panels, one placed before the passwords panel and one after it, and
        ' recent-activity and chart panels come last.
        Dim __ctrl16 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlActionsToolbarPanel2()
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl17 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control202()
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl18 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlPasswordsPanel()
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl19 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control574()
        __parser.AddParsedSubObject(__ctrl19)
        Dim __ctrl20 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlActionsToolbarPanel()
        __parser.AddParsedSubObject(__ctrl20)
        Dim __ctrl21 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control623()
        __parser.AddParsedSubObject(__ctrl21)
        Dim __ctrl22 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRecentActivityPanel()
        __parser.AddParsedSubObject(__ctrl22)
        Dim __ctrl23 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control668()
        __parser.AddParsedSubObject(__ctrl23)
        Dim __ctrl24 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlChartPanel()
        __parser.AddParsedSubObject(__ctrl24)
        Dim __ctrl25 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control670()
        __parser.AddParsedSubObject(__ctrl25)
        ' The finished panel, with all its children attached, is registered for page-inspector
        ' tracing just before it is returned. The numeric entries are passed through exactly as
        ' they stand.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42074, 120374, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a static literal of two line breaks. It contributes only whitespace to the rendered
    ''' markup and holds no state.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control671() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 162448, 4, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the code block that emits the chart script. The block gets no children. Its whole
    ''' output comes from the render delegate set below, which runs during the render phase. The
    ''' session values it writes are therefore read at render time, not when the control tree is
    ''' built.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock4() As Global.Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Global.Telerik.Web.UI.RadCodeBlock
        __ctrl = New Global.Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock4 = __ctrl
        __ctrl.ID = "RadCodeBlock4"
        ' This delegate makes the block call __RenderRadCodeBlock4 to write its content instead of
        ' rendering child controls. Without it the block would emit nothing.
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock4))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 162452, 4796, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes an inline script that defines createCharts and fills two JavaScript string variables
    ''' from session state. Output alternates between literal text and session values, and each
    ''' write is bracketed by begin/end tracing calls. The order must stay as it is, because each
    ''' literal closes the string opened by the write before it.
    ''' </summary>
    Private Sub __RenderRadCodeBlock4(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 162508, 73, True})
        ' This fragment opens a script element, starts the createCharts function and leaves a
        ' single-quoted string open. The next write therefore lands inside that JavaScript string
        ' literal.
        __w.Write(vbCrLf & "    <script>" & vbCrLf & vbCrLf & "    function createCharts() {" & vbCrLf & vbCrLf & "        var UserID = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 162581, 40, False})
        __w.Write(Session("UserID").Replace("\", "¿"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 162621, 29, True})
        ' Closes the UserID literal with a quote and semicolon, then opens a second single-quoted
        ' literal for WebCharts. This is why the two session writes must keep their relative
        ' order.
        __w.Write("';" & vbCrLf & "        var WebCharts = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 162650, 25, False})
        ' The WebCharts session value is written with no character replacement. Whatever text it
        ' converts to lands inside the open string literal as stored.
        __w.Write(Session("WebCharts"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 162675, 4550, True})
        ' The remaining script text after the WebCharts value is copied straight to the writer
        ' from the page's UTF-8 resource, not from an inline literal. Editing that script
        ' therefore means editing the resource, not this method.
        Me.WriteUTF8ResourceString(__w, 27191, 4550, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    ''' <summary>
    ''' Builds a literal holding a line break, an HTML comment that marks the start of the
    ''' hidden-field area, and indentation. The comment is sent to the browser as part of the page
    ''' source.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control672() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "         <!-- Beginning Hidden Fields -->" & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167248, 55, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the UserName_Visible checkbox. The page field of the same name is assigned before the
    ''' checkbox is configured, so page code can read or set its Checked state through that field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserName_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.UserName_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UserName_Visible"
        ' With Visible set to False, the checkbox is never rendered to the browser but stays in
        ' the server-side control tree. Because no form field is emitted for it, the user cannot
        ' change its Checked value from the page. Server code alone decides it.
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167303, 69, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' A line break plus eight spaces between two hidden checkboxes. It only keeps the rendered
    ''' HTML indented; removing it changes the page source layout, not behaviour.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control673() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167372, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Description_Visible follows the same sequence: assign the field, apply the skin, then set ID
    ''' and Visible. The explicit hidden state therefore overrides anything the skin sets.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.Description_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Description_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167382, 72, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control674() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167454, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Begins the ten numbered GenericFieldN_Visible checkboxes. Each builder uses the same N in
    ''' the field it assigns and in its ID string. A copy that changes one without the other would
    ''' leave the page field and the control's ID out of step.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField1_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField1_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167464, 74, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control675() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167538, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern for the second numbered flag. Only the assigned field and the ID string differ
    ''' from the first.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField2_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167548, 74, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control676() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167622, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The third numbered flag. Like its neighbours, it is built hidden and so adds no markup to
    ''' the response.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField3_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField3_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167632, 74, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control677() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167706, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The fourth numbered flag. The skin is applied before Visible is set, so a skin cannot make
    ''' this checkbox appear.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField4_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField4_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167716, 74, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control678() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167790, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The fifth numbered flag, built and hidden exactly like the others in the series.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField5_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167800, 74, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Another whitespace literal separating two checkbox builders in the hidden-field area. It
    ''' carries no content beyond a line break and indentation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control679() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167874, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The sixth numbered flag. Its field is assigned before any property, so page code reading
    ''' GenericField6_Visible gets this configured instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField6_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField6_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167884, 74, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control680() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167958, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The seventh numbered flag. It stays invisible unless page code later sets Visible to True on
    ''' the field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField7_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField7_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 167968, 74, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control681() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168042, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The eighth numbered flag, following the same assign-skin-ID-hide order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField8_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField8_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168052, 74, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control682() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168126, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The ninth numbered flag. The ID string and the field name must stay in step, as for the rest
    ''' of the series.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField9_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField9_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168136, 74, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control683() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168210, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The tenth and last numbered flag. Its two-digit suffix appears in both the field name and
    ''' the ID string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField10_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField10_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168220, 75, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control684() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168295, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' After the numbered series come five named flags, all built the same way. AccountType_Visible
    ''' is the first; it is stored in its page field and hidden before being returned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountType_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.AccountType_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AccountType_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168305, 72, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control685() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168377, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' URL_Visible is built like the other flags. Because Visible is False, its ID never appears in
    ''' the rendered HTML.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURL_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.URL_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "URL_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168387, 64, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control686() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168451, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Password_Visible is hidden like the other flags and contributes no markup. Setting Visible
    ''' to True would render a real checkbox inside the hidden-field area.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.Password_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Password_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168461, 69, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control687() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168530, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' PasswordStrength_Visible follows the same order. Field assignment comes first so that page
    ''' code always reaches the configured control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrength_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordStrength_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordStrength_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168540, 77, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control688() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168617, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' ExpiryDate_Visible is the last flag built here. It is hidden and stored in its page field
    ''' like the others, and its Checked value is set only by server code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDate_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ExpiryDate_Visible = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExpiryDate_Visible"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168627, 71, False})
        Return __ctrl
    End Function
End Class
End Namespace
