Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control713() As LiteralControl
        ' Whitespace between controls in the markup becomes its own LiteralControl, so the
        ' parent's child list keeps the same order and output as the source.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        ' Dim traceData(4) declares upper bound 4, giving five slots: the control, Nothing, two
        ' numbers and a flag. This is the same shape the Head file builds inline with New Object()
        ' {...}. The flag is True for the literals in this file and False for the server controls.
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 171239
        traceData(3) = 10
        traceData(4) = True
        ' The array is passed whole to the ParamArray wrapper, which forwards it unchanged. If the
        ' tracing helper was not loaded, the call does nothing.
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlObjectValue() As TextBox
        Dim ctrl As TextBox = New TextBox()
        ' Assigning to ObjectValue makes the same instance reachable from page code through that
        ' member.
        ObjectValue = ctrl
        ' The stylesheet skin is applied first, so properties set after this line take precedence
        ' over values from the skin.
        ctrl.ApplyStyleSheetSkin(Me)
        ' The rendered id and name attributes and FindControl lookups are derived from this ID.
        ' Script or page code that locates the box by name depends on it staying the same.
        ctrl.ID = "ObjectValue"
        ' The box is hidden only with CSS display:none. It still renders inside the form and its
        ' value is posted back, which would not happen with Visible set to False.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 171249
        traceData(3) = 82
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control714() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 171331
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordID() As TextBox
        Dim ctrl As TextBox = New TextBox()
        ' PasswordID follows the same pattern as ObjectValue: it is kept in its member, skinned,
        ' then hidden by CSS, so its value still travels with each postback.
        PasswordID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordID"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 171341
        traceData(3) = 81
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control715() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 171422
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlgraphStyle() As TextBox
        Dim ctrl As TextBox = New TextBox()
        ' graphStyle is the third CSS-hidden text box. Like the other two, it carries a value
        ' between browser and server without being seen on the page.
        graphStyle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "graphStyle"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 171432
        traceData(3) = 81
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control716() As LiteralControl
        ' This literal sends HTML comments to the browser as part of the output. Editing the text
        ' changes only the rendered page, not anything the server does.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        <!-- End Hidden Fields -->" & vbCrLf & "            " & vbCrLf & "        <!-- HiddenPasswordField is assigned a value whenever a user hovers the mouse over 'div class=""multiple""', and AddAuditLink is used to add an Audit record to the database when the user clicks on the clipboard graphic -->" & vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 171513
        traceData(3) = 292
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control717() As LiteralControl
        ' Link text for ExportButton. It is built inside __BuildControlExportButton, so its trace
        ' entry is recorded before the button's own. For short literals like this one, the fourth
        ' trace element equals the text length: 6 for "Export", and 10 for CrLf plus eight spaces.
        Dim ctrl As LiteralControl = New LiteralControl("Export")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 171946
        traceData(3) = 6
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        ExportButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportButton"
        ' With CausesValidation False, this postback goes through without running the page's
        ' validators.
        ctrl.CausesValidation = False
        ' The onclick handler returns the function's result. A false result cancels the link's
        ' postback, and a true result lets it proceed.
        ctrl.OnClientClick = "return ShowReportLoading();"
        ' Hidden by CSS, so it does not appear as a visible link, though it still renders and can
        ' post back.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        ' Adding the "Export" literal as a parsed child makes it the link's content. When a
        ' LinkButton has child controls, it renders them instead of its Text.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control717())
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 171805
        traceData(3) = 164
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control718() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 171969
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control719() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("Export")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172136
        traceData(3) = 6
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportPasswordStrengthButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        ' ExportPasswordStrengthButton repeats ExportButton's setup: no validation, the same
        ' client-side return guard, hidden by CSS, with its own "Export" literal from
        ' __BuildControl__control719.
        ExportPasswordStrengthButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportPasswordStrengthButton"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control719())
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 171979
        traceData(3) = 180
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control720() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172159
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control721() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("Export")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172317
        traceData(3) = 6
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportHistoryButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        ' Same setup again for ExportHistoryButton, with its content taken from
        ' __BuildControl__control721.
        ExportHistoryButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportHistoryButton"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control721())
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172169
        traceData(3) = 171
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control722() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172340
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control723() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("Export")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172502
        traceData(3) = 6
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportPermissionsButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        ' Same setup for ExportPermissionsButton, with its content literal built by
        ' __BuildControl__control723.
        ExportPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportPermissionsButton"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control723())
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172350
        traceData(3) = 175
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control724() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172525
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control725() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("Export")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172691
        traceData(3) = 6
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEnumeratedPermissionsButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        ' Same setup for EnumeratedPermissionsButton, with content from
        ' __BuildControl__control725. The five LinkButton builders that use ShowReportLoading
        ' differ only in member, ID, child literal and trace numbers.
        EnumeratedPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnumeratedPermissionsButton"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control725())
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172535
        traceData(3) = 179
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control726() As LiteralControl
        ' This literal begins with eight spaces before the newline: 8 spaces, CR, LF and 8 more
        ' spaces make 18 characters, matching traceData(3) below.
        Dim ctrl As LiteralControl = New LiteralControl("        " & vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172714
        traceData(3) = 18
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOneTimeAccessButton() As LinkButton
        ' Unlike the export links, OneTimeAccessButton has no client-side guard and no child
        ' content. It is still hidden by CSS and skips validation on postback.
        Dim ctrl As LinkButton = New LinkButton()
        OneTimeAccessButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OneTimeAccessButton"
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172732
        traceData(3) = 121
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control727() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("        " & vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172853
        traceData(3) = 18
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGetValueButton() As LinkButton
        ' GetValueButton is set up the same way as OneTimeAccessButton: no content, no
        ' OnClientClick, and no validation on postback.
        Dim ctrl As LinkButton = New LinkButton()
        GetValueButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GetValueButton"
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172871
        traceData(3) = 116
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control728() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("        " & vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 172987
        traceData(3) = 18
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhiddenPasswordField() As HtmlInputHidden
        ' An HtmlInputHidden renders as an input of type hidden, and its Value is posted back with
        ' the form. The control is stored in the hiddenPasswordField member for page code.
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hiddenPasswordField = ctrl
        ctrl.ID = "hiddenPasswordField"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 173005
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control729() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 173068
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAddAuditLink() As HtmlAnchor
        Dim ctrl As HtmlAnchor = New HtmlAnchor()
        AddAuditLink = ctrl
        ctrl.ID = "AddAuditLink"
        ' Because a ServerClick handler is attached, HtmlAnchor renders a postback call as its
        ' href instead of "#". Clicking the link therefore posts back and raises ServerClick.
        ctrl.HRef = "#"
        ' AddAuditEvent runs on the server during the postback this link raises. The handler is
        ' attached here explicitly rather than by name.
        AddHandler ctrl.ServerClick, AddressOf AddAuditEvent
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 173078
        traceData(3) = 79
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control730() As LiteralControl
        ' Trailing whitespace after AddAuditLink, closing this run of controls in the output.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "    ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 173157
        traceData(3) = 8
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function
End Class
End Namespace
