Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Builds the grid-actions part of a password list page and a set of dropdown items for list
    ''' administration and export actions. __BuildControlGridActions creates an inline div and adds
    ''' three children: a whitespace literal, the GridActionsComboBox, and another whitespace
    ''' literal. The combo box builder fills its Items through __BuildControl__control586, which
    ''' calls the eight grid item builders in display order. Each builder creates a new control,
    ''' applies the page's stylesheet skin before setting its own properties, passes the control to
    ''' __PageInspector_SetTraceData, and returns it. The div and the combo box are also stored in
    ''' the page's GridActions and GridActionsComboBox members, so other page code works on these
    ''' same instances.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control585() As LiteralControl
        ' Holds only a line break and indentation, and is added as the div's first child, ahead of
        ' the combo box.
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        ' Hands the new control and a fixed set of values to the page's trace hook; nothing in
        ' this class reads those values back.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 147754, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control587() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        ' The skin is applied before Text and Font are set, so these explicit assignments win over
        ' any stylesheet-theme values for the same properties.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Grid Layout Actions..."
        ' The italic prompt item sets no Value, which sets it apart from every action item after
        ' it, each of which carries a Value.
        item.Font.Italic = True
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148077, 76, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control588() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Save Grid Layout"
        ' The Value, not the Text, identifies the chosen action when the combo box posts back, so
        ' a new caption needs no other change but a new Value does.
        item.Value = "Save"
        item.ImageUrl = "/images/black-save-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148195, 101, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control589() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 10 Records"
        ' The Value is the record count as a string, matching the number in the Text: "Reset to 10
        ' Records" gives "10", and the 20 to 50 items follow the same pattern.
        item.Value = "10"
        item.ImageUrl = "/images/black-bars-10-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148338, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control590() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 20 Records"
        item.Value = "20"
        item.ImageUrl = "/images/black-bars-20-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148485, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control591() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 30 Records"
        item.Value = "30"
        item.ImageUrl = "/images/black-bars-30-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148632, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control592() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 40 Records"
        item.Value = "40"
        item.ImageUrl = "/images/black-bars-40-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148779, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control593() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 50 Records"
        item.Value = "50"
        item.ImageUrl = "/images/black-bars-50-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148926, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control594() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to All Records"
        ' "All" uses "0" instead of a count, so among the six reset items it is the only Value
        ' that does not equal the number shown in its Text.
        item.Value = "0"
        item.ImageUrl = "/images/black-bars-all-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149073, 106, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control586(ByVal items As RadComboBoxItemCollection)
        ' Items are appended in display order: the prompt lands at index 0, Save at 1, and the
        ' resets run from 10 up to All at index 7. Reordering these calls reorders the dropdown
        ' and shifts every index.
        items.Add(__BuildControl__control587())
        items.Add(__BuildControl__control588())
        items.Add(__BuildControl__control589())
        items.Add(__BuildControl__control590())
        items.Add(__BuildControl__control591())
        items.Add(__BuildControl__control592())
        items.Add(__BuildControl__control593())
        items.Add(__BuildControl__control594())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActionsComboBox() As RadComboBox
        Dim comboBox As New RadComboBox()
        ' The field is assigned before the control is configured, and it holds the same instance
        ' that receives the settings and items below.
        Me.GridActionsComboBox = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "GridActionsComboBox"
        comboBox.Skin = "Metro"
        ' The combo box has a fixed width of 160 pixels, whatever length its item texts have.
        comboBox.Width = New Unit(160.0R, UnitType.Pixel)
        ' Lets the dropdown reposition itself so its list stays inside the visible screen area,
        ' for example near the right edge of the window.
        comboBox.EnableScreenBoundaryDetection = True
        ' Names the client-side function that runs while the selection is changing, before the
        ' postback that the next line enables.
        comboBox.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        ' With AutoPostBack on, each accepted selection submits the page straight away, so the
        ' page handles the chosen Value as the user picks it.
        comboBox.AutoPostBack = True
        ' The Items collection is filled last, after the skin, ID and behaviour settings are in
        ' place.
        __BuildControl__control586(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 147788, 1493, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control595() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149281, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActions() As HtmlGenericControl
        ' A plain div that exists only to wrap the combo box and the whitespace around it under
        ' the ID GridActions.
        Dim div As New HtmlGenericControl("div")
        Me.GridActions = div
        div.ID = "GridActions"
        ' display:inline keeps the div on the same line as the surrounding toolbar content instead
        ' of starting a new block.
        CType(div, IAttributeAccessor).SetAttribute("style", "display:inline;")
        ' Children are added through IParserAccessor, the same route the page parser uses. They
        ' become child controls in the order added: leading whitespace, combo box, trailing
        ' whitespace.
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control585())
        parser.AddParsedSubObject(__BuildControlGridActionsComboBox())
        parser.AddParsedSubObject(__BuildControl__control595())
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 147693, 1624, False})
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control596() As LiteralControl
        ' Unlike the whitespace-only literals, this one emits &nbsp;, a visible non-breaking space
        ' between the GridActions div and the controls that follow it.
        Dim literal As New LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149317, 66, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control597() As LiteralControl
        ' Contains only two spaces, a line break and indentation; it adds layout whitespace and no
        ' visible content.
        Dim literal As New LiteralControl("  " & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149450, 36, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control599() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' This italic prompt item for the list administrator actions also has no Value, following
        ' the same pattern as the grid prompt.
        item.Text = "List Administrator Actions..."
        item.Font.Italic = True
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149793, 83, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control600() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "PASSWORD LIST ACTIONS"
        ' IsSeparator turns this item into a heading that cannot be selected. It labels the
        ' password list actions that follow, up to the EXPORT heading.
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        ' The inline style uses !important to force the 16px height and white text over skin
        ' rules, and the BaseColor class is applied alongside it.
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 16px !important; color: white;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149918, 143, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control601() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bulk Delete Selected Passwords"
        item.Value = "BulkDelete"
        ' Bulk Delete is built disabled, so it cannot be picked from the dropdown until something
        ' sets Enabled back to True.
        item.Enabled = False
        item.ImageUrl = "/images/black-delete-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 150103, 139, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control602() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bulk Permissions for Individual Passwords"
        item.Value = "BulkPermissions"
        ' This ImageUrl starts with "~/" and resolves against the application root, while the
        ' other items use "/images" against the site root. The two paths point to the same place
        ' only when the application runs at the site root.
        item.ImageUrl = "~/images/black-bulk-permissions-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 150284, 150, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control603() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bulk Update Passwords"
        ' Bulk Update and Bulk Update Password Reset Options share the same icon, so their Values,
        ' BulkUpdate and BulkUpdateReset, are what tell them apart.
        item.Value = "BulkUpdate"
        item.ImageUrl = "/images/black-bulk-update-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 150476, 119, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control604() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bulk Update Password Reset Options"
        item.Value = "BulkUpdateReset"
        item.ImageUrl = "/images/black-bulk-update-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 150637, 137, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control605() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Convert to Shared Password List"
        item.Value = "ConvertShared"
        item.ImageUrl = "/images/black-change-access-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 150816, 134, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control606() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Delete Password List"
        item.Value = "Delete"
        item.ImageUrl = "/images/black-delete-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 150992, 109, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control607() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Edit Password List Properties"
        item.Value = "Edit"
        item.ImageUrl = "/images/black-system-settings-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 151183, 125, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control608() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Import Passwords"
        item.Value = "Import"
        item.ImageUrl = "/images/black-import-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 151350, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control609() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Save Password List as Template"
        ' The Value "Template" is the key for saving the list as a template. It is separate from
        ' the Edit and Import keys above, although all three act on the same list.
        item.Value = "Template"
        item.ImageUrl = "/images/black-password-list-templates-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 151497, 138, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control610() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Toggle Visibility of Delete Checkboxes"
        ' Uses the same Web API icon as the next item, so only the Text and the Value
        ' DeleteCheckboxes set this toggle apart from the WebAPI toggle.
        item.Value = "DeleteCheckboxes"
        item.ImageUrl = "/images/black-web-api-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 151677, 138, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control611() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Toggle Visibility of Web API IDs"
        item.Value = "WebAPI"
        item.ImageUrl = "/images/black-web-api-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 151857, 122, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control612() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "View Password List Permissions"
        ' Permissions views the list's permissions, which is distinct from BulkPermissions earlier
        ' in the list and from the ExportPermissions report below.
        item.Value = "Permissions"
        item.ImageUrl = "/images/black-user-accounts-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 152021, 131, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control613() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "View Recycle Bin"
        item.Value = "RecycleBin"
        item.ImageUrl = "/images/black-recycle-bin-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 152194, 114, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control614() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "EXPORT"
        ' The second heading, styled the same way as PASSWORD LIST ACTIONS. It groups the report
        ' items that follow, through the end of the list.
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 16px !important; color: white;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 152350, 128, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control615() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Password History Report"
        ' All five report items share the report icon. Their Values are ExportHistory, Export,
        ' EnumeratedPermissions, ExportPasswordStrength and ExportPermissions, and
        ' EnumeratedPermissions is the only one without the Export prefix.
        item.Value = "ExportHistory"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 152520, 123, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control616() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Passwords Report"
        ' "Export" alone is this item's Value and is also the prefix of three other report Values.
        ' A prefix test on "Export" would match four of the five reports, so Values are told apart
        ' only by exact comparison.
        item.Value = "Export"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 152685, 109, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control617() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Enumerated Permissions Report"
        item.Value = "EnumeratedPermissions"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 152836, 133, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control618() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Strength Report"
        ' The Value ExportPasswordStrength keys the strength report. Like the other report items,
        ' it has no Enabled or style setting and is selectable as soon as it is built.
        item.Value = "ExportPasswordStrength"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 153011, 129, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control619() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Standard Permissions Report"
        ' The last report item, with the Value ExportPermissions. Because the builders return
        ' standalone items, the order in which they are added to a collection sets where each
        ' report appears.
        item.Value = "ExportPermissions"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 153182, 127, False})
        Return item
    End Function
End Class
End Namespace
