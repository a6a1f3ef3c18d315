' Builds the page's top toolbar menus: an inline div holding a whitespace literal, a record-count
' combo box and a trailing literal, plus a wider combo box of list administrator actions and
' export reports. Each item builder creates one RadComboBoxItem, applies the page's stylesheet
' skin, then sets its label, value and icon. Collection builders call the item builders in a fixed
' order and add each result, which fixes the order and index the user sees. The combo box builders
' store the new control in a page field before configuring it and filling its Items, so server
' code reaches the same instance. Both combo boxes post back on selection, after a named
' browser-side handler has had the chance to act on the change.
Imports System.Security.Cryptography
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web
Imports System.Web.HttpContext
Imports System
Imports System.Collections.Generic

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

#Region "   Dynamic Control Generation"

    ''' <summary>
    ''' Builds the 20-record reset option; Value carries the count as text, "20", while Text is only
    ''' the visible label, so code reading the selected value gets "20" to parse as a number.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control169() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        ' ApplyStyleSheetSkin runs before the assignments below, so Text, Value and ImageUrl set
        ' here take precedence over anything the stylesheet skin supplies; applying it after them
        ' would let the skin override them.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reset to 20 Records"

        __ctrl.Value = "20"

        ' The path begins with "/", so the browser takes it from the site root as written, not
        ' from the application's virtual directory.
        __ctrl.ImageUrl = "/images/black-bars-20-16.png"

        ' The item is handed to __PageInspector_SetTraceData only after it is fully configured, so
        ' that call sees the final label, value and icon.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51024, 105, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the 30-record reset option, identical in shape to the 20 option apart from label,
    ''' Value "30" and icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control170() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reset to 30 Records"

        __ctrl.Value = "30"

        __ctrl.ImageUrl = "/images/black-bars-30-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51171, 105, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the 40-record reset option, Value "40".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control171() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reset to 40 Records"

        __ctrl.Value = "40"

        __ctrl.ImageUrl = "/images/black-bars-40-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51318, 105, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the 50-record reset option, Value "50".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control172() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reset to 50 Records"

        __ctrl.Value = "50"

        __ctrl.ImageUrl = "/images/black-bars-50-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51465, 105, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the last reset option; its Value is "0" rather than a count, so anything parsing the
    ''' selected value as a page size receives 0 for the "All" choice, not a record number.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control173() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reset to All Records"

        __ctrl.Value = "0"

        __ctrl.ImageUrl = "/images/black-bars-all-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51612, 106, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the record-count combo box with eight entries in display order: the items from
    ''' __BuildControl__control166 through __BuildControl__control168 first, then the 20, 30, 40, 50
    ''' and All reset options. Each call builds fresh item instances, and the order of the Add calls
    ''' sets each entry's index.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control165(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control166()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control167()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control168()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control169()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control170()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control171()
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control172()
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control173()
        __ctrl.Add(__ctrl8)

    End Sub

    ''' <summary>
    ''' Creates the 160-pixel record-count combo box; the page field GridActionsComboBox2 is
    ''' assigned right after construction, so the field and the child later added to the div are one
    ''' object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGridActionsComboBox2() As Telerik.Web.UI.RadComboBox

        Dim __ctrl As New Telerik.Web.UI.RadComboBox

        Me.GridActionsComboBox2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GridActionsComboBox2"

        ' Set after ApplyStyleSheetSkin, so the Telerik "Metro" skin stands even if the stylesheet
        ' skin names another.
        __ctrl.Skin = "Metro"

        __ctrl.Width = New Unit(160.0R, UnitType.Pixel)

        ' GridActionsIndexChanging names a browser-side function that Telerik calls before the
        ' selection changes; if that handler cancels the event, the selection stays and the
        ' postback below does not happen.
        __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"

        ' With AutoPostBack on, each accepted selection submits the page, so the server sees the
        ' newly chosen value on that request.
        __ctrl.AutoPostBack = True

        ' Items are filled last, passing the control's own collection so the eight entries belong
        ' to this combo box.
        __BuildControl__control165(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50363, 1457, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Whitespace literal rendered after the combo box inside the div; a line break plus
    ''' indentation, which the browser collapses to at most one space.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control174() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51820, 30, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the GridActions2 container div; its children are added through IParserAccessor in the
    ''' order leading literal, combo box, trailing literal, and that call order is the order they
    ''' render.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGridActions2() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' The page field is set before the ID and style, so server code and this builder share the
        ' same instance.
        Me.GridActions2 = __ctrl
        __ctrl.ID = "GridActions2"

        ' Set through IAttributeAccessor, the value goes straight into the rendered style
        ' attribute; display:inline keeps the div from breaking the toolbar onto a new line.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")

        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control164()

        Dim __ctrl2 As Telerik.Web.UI.RadComboBox

        Dim __ctrl3 As System.Web.UI.LiteralControl

        ' AddParsedSubObject on the div adds each child to its controls in call order, so the
        ' three adds below fix rendering order.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        ' The combo box builder runs here, between the two literal adds, so the combo box exists
        ' only once its container is being built.
        __ctrl2 = __BuildControlGridActionsComboBox2()
        __parser.AddParsedSubObject(__ctrl2)

        __ctrl3 = __BuildControl__control174()
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50267, 1589, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Literal with a non-breaking space between line breaks; unlike the plain whitespace literals,
    ''' &amp;nbsp; renders as a visible space that the browser does not collapse.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control175() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51856, 66, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Whitespace-only literal, a line break and indentation that the browser collapses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control176() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl("                                " & vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51989, 66, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' First entry of the administrator list, acting as a prompt: italic text and no Value
    ''' assigned, so its Value stays the RadComboBoxItem default and carries no action keyword. It
    ''' sits at index 0, ahead of every action and report.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control178() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "List Administrator Actions..."

        __ctrl.Font.Italic = True

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52363, 83, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Heading entry labelled "PASSWORD LIST ACTIONS"; IsSeparator makes it a divider the user
    ''' cannot select, so it never becomes the chosen action.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control179() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "PASSWORD LIST ACTIONS"

        __ctrl.IsSeparator = True

        ' BaseColor class plus an inline style; the !important on height lets the inline height
        ' beat stylesheet rules, and the white text is set inline so it does not rely on the
        ' class.
        __ctrl.CssClass = "BaseColor"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 16px !important; color: white;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52488, 143, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Bulk-delete action, identified by Value "BulkDelete".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control180() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Bulk Delete Selected Passwords"

        __ctrl.Value = "BulkDelete"

        ' Built disabled, so the entry cannot be chosen as rendered here; other code has to set
        ' Enabled to True before it is offered.
        __ctrl.Enabled = False

        __ctrl.ImageUrl = "/images/black-delete-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52673, 139, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Bulk-permissions action, Value "BulkPermissions".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control181() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Bulk Permissions for Individual Passwords"

        __ctrl.Value = "BulkPermissions"

        ' The "~" prefix is the ASP.NET application-root marker, whereas the other icons use
        ' "/images/..." paths taken from the site root as written.
        __ctrl.ImageUrl = "~/images/black-bulk-permissions-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52854, 150, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Bulk-update action, Value "BulkUpdate".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control182() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Bulk Update Passwords"

        __ctrl.Value = "BulkUpdate"

        __ctrl.ImageUrl = "/images/black-bulk-update-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53046, 119, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Shares the bulk-update icon with the previous entry, so only the label and Value
    ''' "BulkUpdateReset" tell the two apart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control183() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Bulk Update Password Reset Options"

        __ctrl.Value = "BulkUpdateReset"

        __ctrl.ImageUrl = "/images/black-bulk-update-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53207, 137, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Action converting the list to a shared list, Value "ConvertShared".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control184() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Convert to Shared Password List"

        __ctrl.Value = "ConvertShared"

        __ctrl.ImageUrl = "/images/black-change-access-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53386, 134, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Deletes the whole list; Value "Delete" differs from "BulkDelete" even though both use the
    ''' same icon, so an exact Value match is what separates them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control185() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Delete Password List"

        __ctrl.Value = "Delete"

        __ctrl.ImageUrl = "/images/black-delete-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53562, 109, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Edit-properties action, Value "Edit".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control186() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Edit Password List Properties"

        __ctrl.Value = "Edit"

        __ctrl.ImageUrl = "/images/black-system-settings-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53713, 125, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Import action, Value "Import".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control187() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Import Passwords"

        __ctrl.Value = "Import"

        __ctrl.ImageUrl = "/images/black-import-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53880, 105, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Save-as-template action, Value "Template".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control188() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Save Password List as Template"

        __ctrl.Value = "Template"

        __ctrl.ImageUrl = "/images/black-password-list-templates-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54027, 138, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Toggle for the delete checkboxes, Value "DeleteCheckboxes"; it uses the same icon file as
    ''' the Web API toggle that follows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control189() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Toggle Visibility of Delete Checkboxes"

        __ctrl.Value = "DeleteCheckboxes"

        __ctrl.ImageUrl = "/images/black-web-api-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54207, 138, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Toggle for Web API ID visibility, Value "WebAPI".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control190() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Toggle Visibility of Web API IDs"

        __ctrl.Value = "WebAPI"

        __ctrl.ImageUrl = "/images/black-web-api-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54387, 122, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' View-permissions action; Value "Permissions" is one of several permission-related values
    ''' ("BulkPermissions", "EnumeratedPermissions", "ExportPermissions"), so matching by substring
    ''' instead of whole Value would confuse them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control191() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "View Password List Permissions"

        __ctrl.Value = "Permissions"

        __ctrl.ImageUrl = "/images/black-user-accounts-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54551, 131, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Recycle-bin action, Value "RecycleBin".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control192() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "View Recycle Bin"

        __ctrl.Value = "RecycleBin"

        __ctrl.ImageUrl = "/images/black-recycle-bin-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54724, 114, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Second heading, "EXPORT", styled like the actions heading; the entries added after it are
    ''' reports.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control193() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "EXPORT"

        __ctrl.IsSeparator = True

        __ctrl.CssClass = "BaseColor"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 16px !important; color: white;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54880, 128, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' History report, Value "ExportHistory".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control194() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "All Password History Report"

        __ctrl.Value = "ExportHistory"

        __ctrl.ImageUrl = "/images/black-report-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55050, 123, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' All-passwords report, Value "Export".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control195() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "All Passwords Report"

        __ctrl.Value = "Export"

        __ctrl.ImageUrl = "/images/black-report-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55215, 109, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Enumerated-permissions report; unlike the other reports its Value, "EnumeratedPermissions",
    ''' has no "Export" prefix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control196() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Enumerated Permissions Report"

        __ctrl.Value = "EnumeratedPermissions"

        __ctrl.ImageUrl = "/images/black-report-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55366, 133, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Password-strength report, Value "ExportPasswordStrength".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control197() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Password Strength Report"

        __ctrl.Value = "ExportPasswordStrength"

        __ctrl.ImageUrl = "/images/black-report-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55541, 129, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Standard-permissions report, Value "ExportPermissions".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control198() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Standard Permissions Report"

        __ctrl.Value = "ExportPermissions"

        __ctrl.ImageUrl = "/images/black-report-16.png"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55712, 127, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the administrator combo box with 21 entries in display order: prompt, actions heading,
    ''' 13 list actions, export heading, then 5 reports. Inserting an entry shifts the index of
    ''' every entry after it, and the two headings occupy indexes 1 and 15.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control177(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control178()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control179()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control180()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control181()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control182()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control183()
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control184()
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control185()
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control186()
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control187()
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control188()
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control189()
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control190()
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control191()
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control192()
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control193()
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control194()
        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control195()
        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control196()
        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control197()
        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control198()
        __ctrl.Add(__ctrl21)

    End Sub

    ''' <summary>
    ''' Creates the 290-pixel administrator combo box, wider than the 160-pixel record-count list so
    ''' labels such as "Bulk Permissions for Individual Passwords" fit; the page field is assigned
    ''' before any configuration.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlListAdminActionsComboBox2() As Telerik.Web.UI.RadComboBox

        Dim __ctrl As New Telerik.Web.UI.RadComboBox

        Me.ListAdminActionsComboBox2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ListAdminActionsComboBox2"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New Unit(290.0R, UnitType.Pixel)

        ' Choosing an entry submits the page, so each accepted action reaches the server at once.
        __ctrl.AutoPostBack = True

        ' Lets the drop-down reposition, for example opening upward, when the browser window lacks
        ' room below; with 21 entries the list is tall.
        __ctrl.EnableScreenBoundaryDetection = True

        ' ListAdminActionsComboBoxIndexChanging runs in the browser before the selection changes
        ' and can cancel it, which also stops the postback.
        __ctrl.OnClientSelectedIndexChanging = "ListAdminActionsComboBoxIndexChanging"

        ' Items are filled last, into this combo box's own collection.
        __BuildControl__control177(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52055, 3886, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Trailing whitespace literal, a line break and indentation that the browser collapses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control199() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl("                                " & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55941, 62, True})

        Return __ctrl

    End Function


#End Region

End Class
End Namespace
