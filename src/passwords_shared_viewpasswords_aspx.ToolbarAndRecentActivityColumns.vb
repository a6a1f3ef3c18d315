Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Fills ListAdminActionsComboBox with 21 items, built by __BuildControl__control599 through
    ''' __BuildControl__control619. The Add order is the dropdown order and the item index order.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control598(ByVal __ctrl As RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control599())
        __ctrl.Add(Me.__BuildControl__control600())
        __ctrl.Add(Me.__BuildControl__control601())
        __ctrl.Add(Me.__BuildControl__control602())
        __ctrl.Add(Me.__BuildControl__control603())
        __ctrl.Add(Me.__BuildControl__control604())
        __ctrl.Add(Me.__BuildControl__control605())
        __ctrl.Add(Me.__BuildControl__control606())
        __ctrl.Add(Me.__BuildControl__control607())
        __ctrl.Add(Me.__BuildControl__control608())
        __ctrl.Add(Me.__BuildControl__control609())
        __ctrl.Add(Me.__BuildControl__control610())
        __ctrl.Add(Me.__BuildControl__control611())
        __ctrl.Add(Me.__BuildControl__control612())
        __ctrl.Add(Me.__BuildControl__control613())
        __ctrl.Add(Me.__BuildControl__control614())
        __ctrl.Add(Me.__BuildControl__control615())
        __ctrl.Add(Me.__BuildControl__control616())
        __ctrl.Add(Me.__BuildControl__control617())
        __ctrl.Add(Me.__BuildControl__control618())
        __ctrl.Add(Me.__BuildControl__control619())
    End Sub

    ''' <summary>
    ''' Builds the 290px list-admin actions combo and stores it in ListAdminActionsComboBox.
    ''' AutoPostBack posts back on selection. ListAdminActionsComboBoxIndexChanging runs first in
    ''' the browser and can cancel the change, which also cancels the postback.
    ''' EnableScreenBoundaryDetection lets the dropdown open in whichever direction keeps its long
    ''' list on screen.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlListAdminActionsComboBox() As RadComboBox
        Dim __ctrl As New RadComboBox()
        Me.ListAdminActionsComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ListAdminActionsComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New WebControls.Unit(290.0R, WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.EnableScreenBoundaryDetection = True
        __ctrl.OnClientSelectedIndexChanging = "ListAdminActionsComboBoxIndexChanging"
        Me.__BuildControl__control598(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 149486, 3925, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace that ends the ListAdminActions div content.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control620() As LiteralControl
        Dim __ctrl As New LiteralControl("                                " & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153411, 62, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the ListAdminActions div, displayed inline so it sits on the same line as the other
    ''' toolbar groups. Children: the literal from __BuildControl__control597, the combo, then
    ''' whitespace.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlListAdminActions() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.ListAdminActions = __ctrl
        __ctrl.ID = "ListAdminActions"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: inline;")
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control597())
        __parser.AddParsedSubObject(Me.__BuildControlListAdminActionsComboBox())
        __parser.AddParsedSubObject(Me.__BuildControl__control620())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 149383, 4096, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control621() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153479, 26, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the ActionsToolbar div. Its min-width of 780px stops the toolbar from shrinking below
    ''' that width. The groups, separated by literals, appear in this order: ModifyActions,
    ''' DocumentsButton, PermalinkButton, GridActions and ListAdminActions.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlActionsToolbar() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.ActionsToolbar = __ctrl
        __ctrl.ID = "ActionsToolbar"
        ' The style string is written as a raw attribute, so changing the margin or minimum width
        ' means editing this text.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 8px; min-width: 780px;")
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control576())
        __parser.AddParsedSubObject(Me.__BuildControlModifyActions())
        __parser.AddParsedSubObject(Me.__BuildControl__control580())
        __parser.AddParsedSubObject(Me.__BuildControlDocumentsButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control582())
        __parser.AddParsedSubObject(Me.__BuildControlPermalinkButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control584())
        __parser.AddParsedSubObject(Me.__BuildControlGridActions())
        __parser.AddParsedSubObject(Me.__BuildControl__control596())
        __parser.AddParsedSubObject(Me.__BuildControlListAdminActions())
        __parser.AddParsedSubObject(Me.__BuildControl__control621())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146908, 6603, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control622() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                       ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153511, 25, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds ActionsToolbarPanel, an AJAX panel around the toolbar. RenderMode Inline makes it
    ''' render as a span rather than a div, so the panel does not start a new block line.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlActionsToolbarPanel() As RadAjaxPanel
        Dim __ctrl As New RadAjaxPanel()
        Me.ActionsToolbarPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ActionsToolbarPanel"
        __ctrl.RenderMode = UpdatePanelRenderMode.Inline
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control575())
        __parser.AddParsedSubObject(Me.__BuildControlActionsToolbar())
        __parser.AddParsedSubObject(Me.__BuildControl__control622())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146800, 6759, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits HTML comments marking the end of the passwords grid and the start of the recent
    ''' activity grid. These comments are sent to the browser as part of the page.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control623() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                        <!-- End of Passwords Grid -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Recent Activity Grid -->" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153559, 152, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control624() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                        <div class=""title"" style=""padding-top: 25px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153773, 72, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the icon in the Recent Activity title. ImageUrl uses "~/", which the Image control
    ''' resolves against the application root. The "/images" paths set as raw attributes elsewhere
    ''' are sent exactly as written.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRecentyActivityImage() As WebControls.Image
        Dim __ctrl As New WebControls.Image()
        Me.RecentyActivityImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RecentyActivityImage"
        __ctrl.ImageUrl = "~/images/black-auditing-16.png"
        __ctrl.ImageAlign = WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153845, 117, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control625() As LiteralControl
        ' The caption, padded with non-breaking spaces so it keeps its distance from the icon and
        ' the info button.
        Dim __ctrl As New LiteralControl("&nbsp;&nbsp;Recent Activity&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153962, 33, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the information icon button. Its src is set as a raw attribute rather than through
    ''' ImageUrl, so the path is not resolved. The ToolTip text, rendered as the title attribute,
    ''' describes a 30-day, 500-record window. No code here applies those limits.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlImageButton1() As ImageButton
        Dim __ctrl As New ImageButton()
        Me.ImageButton1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ImageButton1"
        ' src is set as a raw attribute; see the note above __BuildControlImageButton1.
        CType(__ctrl, IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")
        __ctrl.ToolTip = "Show the past 30 days worth of Auditing data, and a maximum of 500 records."
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; margin-bottom: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153995, 253, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control626() As LiteralControl
        Dim __ctrl As New LiteralControl("&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154248, 6, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control627() As LiteralControl
        Dim __ctrl As New LiteralControl("Clear Filter")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154432, 12, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Clear Filter link. It renders hidden through display:none, so it appears only
    ''' after something changes its style. On click, the browser runs HideClearFilterButton() and
    ''' then the link posts back, with validation skipped.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlClearFilterButton() As LinkButton
        Dim __ctrl As New LinkButton()
        Me.ClearFilterButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ClearFilterButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "HideClearFilterButton();"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-size: 14px; display: none;")
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control627())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154254, 207, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control628() As LiteralControl
        Dim __ctrl As New LiteralControl("</div>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154461, 36, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Date column, bound to AuditDate as DateTime, so sorting orders rows by date
    ''' rather than as text. Item and header widths are both 150px, which keeps header and cells
    ''' aligned.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control631() As GridDateTimeColumn
        Dim __ctrl As New GridDateTimeColumn()
        __ctrl.DataField = "AuditDate"
        __ctrl.HeaderText = "Date"
        __ctrl.SortExpression = "AuditDate"
        __ctrl.UniqueName = "AuditDate"
        __ctrl.DataType = GetType(DateTime)
        __ctrl.ItemStyle.Width = New WebControls.Unit(150.0R, WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New WebControls.Unit(150.0R, WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    ''' <summary>
    ''' DataBoundLiteralControl(1, 1) reserves one static slot and one bound slot. No static string
    ''' is set, so only the encoded Activity text renders.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control634() As DataBoundLiteralControl
        Dim __ctrl As New DataBoundLiteralControl(1, 1)
        __ctrl.TemplateControl = Me
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control634
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155564, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Reads "Activity" from the row's current data item with Eval, converts it with ToString, then
    ''' HtmlEncode turns markup into visible text; for example "&lt;b&gt;" renders as
    ''' "&amp;lt;b&amp;gt;". A DBNull value becomes "" through ToString.
    ''' </summary>
    Public Sub __DataBind__control634(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Activity").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Template builder for the Activity column. Each row's cell gets one bound literal holding the
    ''' encoded Activity text.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control633(ByVal __ctrl As Control)
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control634())
    End Sub

    ''' <summary>
    ''' Receives the Activity column's ItemStyle and leaves it unchanged.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control635(ByVal __ctrl As TableItemStyle)
    End Sub

    ''' <summary>
    ''' Builds the Activity column, bound to the "Activity" string field. AutoPostBackOnFilter posts
    ''' back as soon as a filter value is entered. Contains is the preset filter function, so "pass"
    ''' matches any activity text that includes it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control632() As GridTemplateColumn
        Dim __ctrl As New GridTemplateColumn()
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control633), Nothing)
        __ctrl.DataField = "Activity"
        __ctrl.UniqueName = "Activity"
        __ctrl.SortExpression = "Activity"
        __ctrl.HeaderText = "Activity"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = GridKnownFunction.Contains
        Me.__BuildControl__control635(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    ''' <summary>
    ''' DataBoundLiteralControl(2, 1) renders as static 0, bound 0, static 1. The description is
    ''' therefore wrapped in a div whose word-break:break-all lets long unbroken values wrap inside
    ''' the column.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control638() As DataBoundLiteralControl
        Dim __ctrl As New DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                <div style=""word-break:break-all;"">" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                </div>" & vbCrLf & "                                                ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control638
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156031, 183, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Passes the Eval result straight to HtmlEncode, without ToString first, and stores the result
    ''' in bound slot 0. For example, "a&amp;b" renders as "a&amp;amp;b".
    ''' </summary>
    Public Sub __DataBind__control638(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Description")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control640() As LiteralControl
        Dim __ctrl As New LiteralControl("View Password")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156650, 13, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the View Password link for each row. The ID "ViewPasswordButtonFromAuditing" repeats
    ''' per row and is made unique by the row's naming container. CommandName
    ''' "ViewPasswordFromAuditing" is the name that reaches the grid when the click bubbles up as a
    ''' command.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control639() As LinkButton
        Dim __ctrl As New LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ViewPasswordButtonFromAuditing"
        __ctrl.CssClass = "GridHyperlink"
        __ctrl.CommandName = "ViewPasswordFromAuditing"
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control640())
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control639
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156320, 360, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Joins PasswordID and PasswordListID with a "¿" character; for example, 42 and 7 give "42¿7".
    ''' Visibility depends on PasswordID's text: "" makes IIf return "False", and CBool("False")
    ''' hides the link. A DBNull PasswordID also gives "", so rows without a password show no link.
    ''' </summary>
    Public Sub __DataBinding__control639(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As LinkButton = CType(sender, LinkButton)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        target.CommandArgument = Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordID"), Me.Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "PasswordID").ToString() = "", "False", "True"))
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control641() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156680, 50, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control643() As LiteralControl
        Dim __ctrl As New LiteralControl("&nbsp;|&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156872, 13, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "LinkSpacer" span holding the separator between the two links. Its DataBinding
    ''' handler hides it on the same PasswordID test as the links, so the separator appears exactly
    ''' when both links do.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control642() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("span")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "LinkSpacer"
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control643())
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control642
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156730, 162, False})
        Return __ctrl
    End Function

    Public Sub __DataBinding__control642(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlGenericControl = CType(sender, HtmlGenericControl)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        ' Uses the same empty-PasswordID rule as __DataBinding__control639 and
        ' __DataBinding__control645. Changing one without the others would leave a stray separator
        ' or a separator with no links.
        target.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "PasswordID").ToString() = "", "False", "True"))
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control644() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156892, 50, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control646() As LiteralControl
        Dim __ctrl As New LiteralControl("View History")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 157270, 12, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the View History link. It follows the same pattern as View Password, but with ID
    ''' "ViewHistoryButtonFromAuditing" and CommandName "ViewHistoryFromAuditing".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control645() As LinkButton
        Dim __ctrl As New LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ViewHistoryButtonFromAuditing"
        __ctrl.CssClass = "GridHyperlink"
        __ctrl.CommandName = "ViewHistoryFromAuditing"
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control646())
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control645
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156942, 357, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the same "PasswordID¿PasswordListID" argument as the View Password link, so both
    ''' commands share one format. The link is hidden when PasswordID's text is empty.
    ''' </summary>
    Public Sub __DataBinding__control645(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As LinkButton = CType(sender, LinkButton)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        target.CommandArgument = Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordID"), Me.Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "PasswordID").ToString() = "", "False", "True"))
    End Sub

End Class
End Namespace
