Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Builds the outer div and fills it in document order. The order is: a leading literal, the
    ''' main RadAjaxPanel, RadCodeBlock4, the hidden visibility checkboxes, the GenericField label
    ''' and field-type boxes, the hidden value boxes, the export and action link buttons, a hidden
    ''' input, and the audit anchor. A whitespace literal sits between each pair and one comes at
    ''' the end.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlouterPageContainer() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        outerPageContainer = __ctrl
        ' The ID is assigned right after the field, so the outerPageContainer field and the
        ' "outerPageContainer" ID name the same div.
        __ctrl.ID = "outerPageContainer"
        ' Class and style go through IAttributeAccessor, so they are written out as plain HTML
        ' attributes on the div. The 100% width and height make the div fill its parent.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "outerPageContainer")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")
        ' Only this first literal is built alongside the declarations. Every other child is built
        ' inside the append sequence further down, so this literal exists before the main panel is
        ' created.
        Dim literal122 As System.Web.UI.LiteralControl = __BuildControl__control122()
        ' These locals are declared in an order unrelated to the build order. Only the sequence of
        ' AddParsedSubObject calls below decides child order, so reordering declarations is
        ' harmless, while reordering those calls changes the rendered page.
        Dim genericField1VisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim exportPermissionsButtonCtl As System.Web.UI.WebControls.LinkButton
        Dim literal724 As System.Web.UI.LiteralControl
        Dim enumeratedPermissionsButtonCtl As System.Web.UI.WebControls.LinkButton
        Dim literal726 As System.Web.UI.LiteralControl
        Dim oneTimeAccessButtonCtl As System.Web.UI.WebControls.LinkButton
        Dim literal727 As System.Web.UI.LiteralControl
        Dim getValueButtonCtl As System.Web.UI.WebControls.LinkButton
        Dim literal728 As System.Web.UI.LiteralControl
        Dim hiddenPasswordFieldCtl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim literal729, literal675 As System.Web.UI.LiteralControl
        Dim addAuditLinkCtl As System.Web.UI.HtmlControls.HtmlAnchor
        Dim literal730 As System.Web.UI.LiteralControl
        Dim genericField2VisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal676 As System.Web.UI.LiteralControl
        Dim genericField3VisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal677 As System.Web.UI.LiteralControl
        Dim genericField4VisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal678 As System.Web.UI.LiteralControl
        Dim genericField5VisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal679 As System.Web.UI.LiteralControl
        Dim mainPanelCtl As Telerik.Web.UI.RadAjaxPanel
        Dim genericField6VisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal680 As System.Web.UI.LiteralControl
        Dim genericField7VisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal681 As System.Web.UI.LiteralControl
        Dim genericField8VisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal682 As System.Web.UI.LiteralControl
        Dim genericField9VisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal683 As System.Web.UI.LiteralControl
        Dim genericField10VisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal684, literal671 As System.Web.UI.LiteralControl
        Dim accountTypeVisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal685 As System.Web.UI.LiteralControl
        Dim urlVisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal686 As System.Web.UI.LiteralControl
        Dim passwordVisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal687 As System.Web.UI.LiteralControl
        Dim passwordStrengthVisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal688 As System.Web.UI.LiteralControl
        Dim expiryDateVisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal689 As System.Web.UI.LiteralControl
        Dim codeBlock4Ctl As Telerik.Web.UI.RadCodeBlock
        Dim notesVisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim literal690 As System.Web.UI.LiteralControl
        Dim genericField1LabelCtl As System.Web.UI.WebControls.TextBox
        Dim literal691 As System.Web.UI.LiteralControl
        Dim genericField2LabelCtl As System.Web.UI.WebControls.TextBox
        Dim literal692 As System.Web.UI.LiteralControl
        Dim genericField3LabelCtl As System.Web.UI.WebControls.TextBox
        Dim literal693 As System.Web.UI.LiteralControl
        Dim genericField4LabelCtl As System.Web.UI.WebControls.TextBox
        Dim literal694, literal672 As System.Web.UI.LiteralControl
        Dim genericField5LabelCtl As System.Web.UI.WebControls.TextBox
        Dim literal695 As System.Web.UI.LiteralControl
        Dim genericField6LabelCtl As System.Web.UI.WebControls.TextBox
        Dim literal696 As System.Web.UI.LiteralControl
        Dim genericField7LabelCtl As System.Web.UI.WebControls.TextBox
        Dim literal697 As System.Web.UI.LiteralControl
        Dim genericField8LabelCtl As System.Web.UI.WebControls.TextBox
        Dim literal698 As System.Web.UI.LiteralControl
        Dim genericField9LabelCtl As System.Web.UI.WebControls.TextBox
        Dim literal699 As System.Web.UI.LiteralControl
        Dim userNameVisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim genericField10LabelCtl As System.Web.UI.WebControls.TextBox
        Dim literal700 As System.Web.UI.LiteralControl
        Dim genericField1FieldTypeCtl As System.Web.UI.WebControls.TextBox
        Dim literal701 As System.Web.UI.LiteralControl
        Dim genericField2FieldTypeCtl As System.Web.UI.WebControls.TextBox
        Dim literal702 As System.Web.UI.LiteralControl
        Dim genericField3FieldTypeCtl As System.Web.UI.WebControls.TextBox
        Dim literal703 As System.Web.UI.LiteralControl
        Dim genericField4FieldTypeCtl As System.Web.UI.WebControls.TextBox
        Dim literal704, literal673 As System.Web.UI.LiteralControl
        Dim genericField5FieldTypeCtl As System.Web.UI.WebControls.TextBox
        Dim literal705 As System.Web.UI.LiteralControl
        Dim genericField6FieldTypeCtl As System.Web.UI.WebControls.TextBox
        Dim literal706 As System.Web.UI.LiteralControl
        Dim genericField7FieldTypeCtl As System.Web.UI.WebControls.TextBox
        Dim literal707 As System.Web.UI.LiteralControl
        Dim genericField8FieldTypeCtl As System.Web.UI.WebControls.TextBox
        Dim literal708 As System.Web.UI.LiteralControl
        Dim genericField9FieldTypeCtl As System.Web.UI.WebControls.TextBox
        Dim literal709 As System.Web.UI.LiteralControl
        Dim descriptionVisibleCtl As System.Web.UI.WebControls.CheckBox
        Dim genericField10FieldTypeCtl As System.Web.UI.WebControls.TextBox
        Dim literal710 As System.Web.UI.LiteralControl
        Dim passwordAuditingFilterCtl As System.Web.UI.WebControls.TextBox
        Dim literal711 As System.Web.UI.LiteralControl
        Dim theValueCtl As System.Web.UI.WebControls.TextBox
        Dim literal712 As System.Web.UI.LiteralControl
        Dim objectIdCtl As System.Web.UI.WebControls.TextBox
        Dim literal713 As System.Web.UI.LiteralControl
        Dim objectValueCtl As System.Web.UI.WebControls.TextBox
        Dim literal714, literal674 As System.Web.UI.LiteralControl
        Dim passwordIdCtl As System.Web.UI.WebControls.TextBox
        Dim literal715 As System.Web.UI.LiteralControl
        Dim graphStyleCtl As System.Web.UI.WebControls.TextBox
        Dim literal716 As System.Web.UI.LiteralControl
        Dim exportButtonCtl As System.Web.UI.WebControls.LinkButton
        Dim literal718 As System.Web.UI.LiteralControl
        Dim exportPasswordStrengthButtonCtl As System.Web.UI.WebControls.LinkButton
        Dim literal720 As System.Web.UI.LiteralControl
        Dim exportHistoryButtonCtl As System.Web.UI.WebControls.LinkButton
        Dim literal722 As System.Web.UI.LiteralControl
        ' Children are added through IParserAccessor, so each control joins the div's child
        ' collection in the exact order of the calls that follow.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' The leading literal goes in first, making it the div's first child.
        parser.AddParsedSubObject(literal122)
        ' The main panel is built and appended immediately, so it renders ahead of every hidden
        ' field that follows.
        mainPanelCtl = __BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanelCtl)
        literal671 = __BuildControl__control671()
        parser.AddParsedSubObject(literal671)
        ' RadCodeBlock4 sits between the main panel and the hidden checkboxes, with a separator
        ' before it.
        codeBlock4Ctl = __BuildControlRadCodeBlock4()
        parser.AddParsedSubObject(codeBlock4Ctl)
        literal672 = __BuildControl__control672()
        parser.AddParsedSubObject(literal672)
        ' The visibility checkboxes start here, in this order: UserName, Description,
        ' GenericField1 through GenericField10, AccountType, URL, Password, PasswordStrength,
        ' ExpiryDate and Notes, each followed by a separator literal.
        userNameVisibleCtl = __BuildControlUserName_Visible()
        parser.AddParsedSubObject(userNameVisibleCtl)
        literal673 = __BuildControl__control673()
        parser.AddParsedSubObject(literal673)
        descriptionVisibleCtl = __BuildControlDescription_Visible()
        parser.AddParsedSubObject(descriptionVisibleCtl)
        literal674 = __BuildControl__control674()
        parser.AddParsedSubObject(literal674)
        genericField1VisibleCtl = __BuildControlGenericField1_Visible()
        parser.AddParsedSubObject(genericField1VisibleCtl)
        literal675 = __BuildControl__control675()
        parser.AddParsedSubObject(literal675)
        genericField2VisibleCtl = __BuildControlGenericField2_Visible()
        parser.AddParsedSubObject(genericField2VisibleCtl)
        literal676 = __BuildControl__control676()
        parser.AddParsedSubObject(literal676)
        genericField3VisibleCtl = __BuildControlGenericField3_Visible()
        parser.AddParsedSubObject(genericField3VisibleCtl)
        literal677 = __BuildControl__control677()
        parser.AddParsedSubObject(literal677)
        genericField4VisibleCtl = __BuildControlGenericField4_Visible()
        parser.AddParsedSubObject(genericField4VisibleCtl)
        literal678 = __BuildControl__control678()
        parser.AddParsedSubObject(literal678)
        genericField5VisibleCtl = __BuildControlGenericField5_Visible()
        parser.AddParsedSubObject(genericField5VisibleCtl)
        literal679 = __BuildControl__control679()
        parser.AddParsedSubObject(literal679)
        genericField6VisibleCtl = __BuildControlGenericField6_Visible()
        parser.AddParsedSubObject(genericField6VisibleCtl)
        literal680 = __BuildControl__control680()
        parser.AddParsedSubObject(literal680)
        genericField7VisibleCtl = __BuildControlGenericField7_Visible()
        parser.AddParsedSubObject(genericField7VisibleCtl)
        literal681 = __BuildControl__control681()
        parser.AddParsedSubObject(literal681)
        genericField8VisibleCtl = __BuildControlGenericField8_Visible()
        parser.AddParsedSubObject(genericField8VisibleCtl)
        literal682 = __BuildControl__control682()
        parser.AddParsedSubObject(literal682)
        genericField9VisibleCtl = __BuildControlGenericField9_Visible()
        parser.AddParsedSubObject(genericField9VisibleCtl)
        literal683 = __BuildControl__control683()
        parser.AddParsedSubObject(literal683)
        genericField10VisibleCtl = __BuildControlGenericField10_Visible()
        parser.AddParsedSubObject(genericField10VisibleCtl)
        literal684 = __BuildControl__control684()
        parser.AddParsedSubObject(literal684)
        accountTypeVisibleCtl = __BuildControlAccountType_Visible()
        parser.AddParsedSubObject(accountTypeVisibleCtl)
        literal685 = __BuildControl__control685()
        parser.AddParsedSubObject(literal685)
        urlVisibleCtl = __BuildControlURL_Visible()
        parser.AddParsedSubObject(urlVisibleCtl)
        literal686 = __BuildControl__control686()
        parser.AddParsedSubObject(literal686)
        passwordVisibleCtl = __BuildControlPassword_Visible()
        parser.AddParsedSubObject(passwordVisibleCtl)
        literal687 = __BuildControl__control687()
        parser.AddParsedSubObject(literal687)
        passwordStrengthVisibleCtl = __BuildControlPasswordStrength_Visible()
        parser.AddParsedSubObject(passwordStrengthVisibleCtl)
        literal688 = __BuildControl__control688()
        parser.AddParsedSubObject(literal688)
        expiryDateVisibleCtl = __BuildControlExpiryDate_Visible()
        parser.AddParsedSubObject(expiryDateVisibleCtl)
        literal689 = __BuildControl__control689()
        parser.AddParsedSubObject(literal689)
        ' Notes_Visible and the literals on either side come from the ColumnLabels part of this
        ' class. It is the last checkbox before the label text boxes.
        notesVisibleCtl = __BuildControlNotes_Visible()
        parser.AddParsedSubObject(notesVisibleCtl)
        literal690 = __BuildControl__control690()
        parser.AddParsedSubObject(literal690)
        ' The label boxes follow in numeric order. Each builder assigns its page field before
        ' returning, so after this run GenericField1_Label to GenericField10_Label all refer to
        ' attached controls.
        genericField1LabelCtl = __BuildControlGenericField1_Label()
        parser.AddParsedSubObject(genericField1LabelCtl)
        literal691 = __BuildControl__control691()
        parser.AddParsedSubObject(literal691)
        genericField2LabelCtl = __BuildControlGenericField2_Label()
        parser.AddParsedSubObject(genericField2LabelCtl)
        literal692 = __BuildControl__control692()
        parser.AddParsedSubObject(literal692)
        genericField3LabelCtl = __BuildControlGenericField3_Label()
        parser.AddParsedSubObject(genericField3LabelCtl)
        literal693 = __BuildControl__control693()
        parser.AddParsedSubObject(literal693)
        genericField4LabelCtl = __BuildControlGenericField4_Label()
        parser.AddParsedSubObject(genericField4LabelCtl)
        literal694 = __BuildControl__control694()
        parser.AddParsedSubObject(literal694)
        genericField5LabelCtl = __BuildControlGenericField5_Label()
        parser.AddParsedSubObject(genericField5LabelCtl)
        literal695 = __BuildControl__control695()
        parser.AddParsedSubObject(literal695)
        genericField6LabelCtl = __BuildControlGenericField6_Label()
        parser.AddParsedSubObject(genericField6LabelCtl)
        literal696 = __BuildControl__control696()
        parser.AddParsedSubObject(literal696)
        genericField7LabelCtl = __BuildControlGenericField7_Label()
        parser.AddParsedSubObject(genericField7LabelCtl)
        literal697 = __BuildControl__control697()
        parser.AddParsedSubObject(literal697)
        genericField8LabelCtl = __BuildControlGenericField8_Label()
        parser.AddParsedSubObject(genericField8LabelCtl)
        literal698 = __BuildControl__control698()
        parser.AddParsedSubObject(literal698)
        genericField9LabelCtl = __BuildControlGenericField9_Label()
        parser.AddParsedSubObject(genericField9LabelCtl)
        literal699 = __BuildControl__control699()
        parser.AddParsedSubObject(literal699)
        genericField10LabelCtl = __BuildControlGenericField10_Label()
        parser.AddParsedSubObject(genericField10LabelCtl)
        literal700 = __BuildControl__control700()
        parser.AddParsedSubObject(literal700)
        ' The field-type boxes come next in the same numeric order, each starting with empty Text
        ' and kept out of the HTML.
        genericField1FieldTypeCtl = __BuildControlGenericField1FieldType()
        parser.AddParsedSubObject(genericField1FieldTypeCtl)
        literal701 = __BuildControl__control701()
        parser.AddParsedSubObject(literal701)
        genericField2FieldTypeCtl = __BuildControlGenericField2FieldType()
        parser.AddParsedSubObject(genericField2FieldTypeCtl)
        literal702 = __BuildControl__control702()
        parser.AddParsedSubObject(literal702)
        genericField3FieldTypeCtl = __BuildControlGenericField3FieldType()
        parser.AddParsedSubObject(genericField3FieldTypeCtl)
        literal703 = __BuildControl__control703()
        parser.AddParsedSubObject(literal703)
        genericField4FieldTypeCtl = __BuildControlGenericField4FieldType()
        parser.AddParsedSubObject(genericField4FieldTypeCtl)
        literal704 = __BuildControl__control704()
        parser.AddParsedSubObject(literal704)
        genericField5FieldTypeCtl = __BuildControlGenericField5FieldType()
        parser.AddParsedSubObject(genericField5FieldTypeCtl)
        literal705 = __BuildControl__control705()
        parser.AddParsedSubObject(literal705)
        genericField6FieldTypeCtl = __BuildControlGenericField6FieldType()
        parser.AddParsedSubObject(genericField6FieldTypeCtl)
        literal706 = __BuildControl__control706()
        parser.AddParsedSubObject(literal706)
        genericField7FieldTypeCtl = __BuildControlGenericField7FieldType()
        parser.AddParsedSubObject(genericField7FieldTypeCtl)
        literal707 = __BuildControl__control707()
        parser.AddParsedSubObject(literal707)
        genericField8FieldTypeCtl = __BuildControlGenericField8FieldType()
        parser.AddParsedSubObject(genericField8FieldTypeCtl)
        literal708 = __BuildControl__control708()
        parser.AddParsedSubObject(literal708)
        genericField9FieldTypeCtl = __BuildControlGenericField9FieldType()
        parser.AddParsedSubObject(genericField9FieldTypeCtl)
        literal709 = __BuildControl__control709()
        parser.AddParsedSubObject(literal709)
        genericField10FieldTypeCtl = __BuildControlGenericField10FieldType()
        parser.AddParsedSubObject(genericField10FieldTypeCtl)
        literal710 = __BuildControl__control710()
        parser.AddParsedSubObject(literal710)
        ' PasswordAuditingFilter comes first, then TheValue and ObjectID, the two boxes rendered
        ' but hidden by CSS, then ObjectValue, PasswordID and graphStyle.
        passwordAuditingFilterCtl = __BuildControlPasswordAuditingFilter()
        parser.AddParsedSubObject(passwordAuditingFilterCtl)
        literal711 = __BuildControl__control711()
        parser.AddParsedSubObject(literal711)
        theValueCtl = __BuildControlTheValue()
        parser.AddParsedSubObject(theValueCtl)
        literal712 = __BuildControl__control712()
        parser.AddParsedSubObject(literal712)
        objectIdCtl = __BuildControlObjectID()
        parser.AddParsedSubObject(objectIdCtl)
        literal713 = __BuildControl__control713()
        parser.AddParsedSubObject(literal713)
        objectValueCtl = __BuildControlObjectValue()
        parser.AddParsedSubObject(objectValueCtl)
        literal714 = __BuildControl__control714()
        parser.AddParsedSubObject(literal714)
        passwordIdCtl = __BuildControlPasswordID()
        parser.AddParsedSubObject(passwordIdCtl)
        literal715 = __BuildControl__control715()
        parser.AddParsedSubObject(literal715)
        graphStyleCtl = __BuildControlgraphStyle()
        parser.AddParsedSubObject(graphStyleCtl)
        literal716 = __BuildControl__control716()
        parser.AddParsedSubObject(literal716)
        ' The export link buttons are added in a fixed sequence: ExportButton,
        ' ExportPasswordStrengthButton, ExportHistoryButton and ExportPermissionsButton, each
        ' followed by a literal.
        exportButtonCtl = __BuildControlExportButton()
        parser.AddParsedSubObject(exportButtonCtl)
        literal718 = __BuildControl__control718()
        parser.AddParsedSubObject(literal718)
        exportPasswordStrengthButtonCtl = __BuildControlExportPasswordStrengthButton()
        parser.AddParsedSubObject(exportPasswordStrengthButtonCtl)
        literal720 = __BuildControl__control720()
        parser.AddParsedSubObject(literal720)
        exportHistoryButtonCtl = __BuildControlExportHistoryButton()
        parser.AddParsedSubObject(exportHistoryButtonCtl)
        literal722 = __BuildControl__control722()
        parser.AddParsedSubObject(literal722)
        exportPermissionsButtonCtl = __BuildControlExportPermissionsButton()
        parser.AddParsedSubObject(exportPermissionsButtonCtl)
        literal724 = __BuildControl__control724()
        parser.AddParsedSubObject(literal724)
        ' EnumeratedPermissionsButton, OneTimeAccessButton and GetValueButton complete the run of
        ' link buttons.
        enumeratedPermissionsButtonCtl = __BuildControlEnumeratedPermissionsButton()
        parser.AddParsedSubObject(enumeratedPermissionsButtonCtl)
        literal726 = __BuildControl__control726()
        parser.AddParsedSubObject(literal726)
        oneTimeAccessButtonCtl = __BuildControlOneTimeAccessButton()
        parser.AddParsedSubObject(oneTimeAccessButtonCtl)
        literal727 = __BuildControl__control727()
        parser.AddParsedSubObject(literal727)
        getValueButtonCtl = __BuildControlGetValueButton()
        parser.AddParsedSubObject(getValueButtonCtl)
        literal728 = __BuildControl__control728()
        parser.AddParsedSubObject(literal728)
        ' A hidden HTML input and the AddAuditLink anchor end the container's controls, followed
        ' by a final separator literal.
        hiddenPasswordFieldCtl = __BuildControlhiddenPasswordField()
        parser.AddParsedSubObject(hiddenPasswordFieldCtl)
        literal729 = __BuildControl__control729()
        parser.AddParsedSubObject(literal729)
        addAuditLinkCtl = __BuildControlAddAuditLink()
        parser.AddParsedSubObject(addAuditLinkCtl)
        literal730 = __BuildControl__control730()
        parser.AddParsedSubObject(literal730)
        ' The trace record is built inline with the same five-slot layout used by the literals,
        ' with False in the last slot. It is recorded only after every child has been appended.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41958, 131213, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal of a CRLF plus four spaces, appended after the outer container as the
    ''' form's last child.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control731() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173171, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds form1, binds the page field and appends the children in order: RadScriptManager1,
    ''' RadFilter1, RadAjaxManager1 and the outer container, with literals between them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim formCtl As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
        form1 = formCtl
        formCtl.ID = "form1"
        ' ID and Name are both "form1", so server lookups and the form's name attribute agree.
        formCtl.Name = "form1"
        Dim literal11 As System.Web.UI.LiteralControl = __BuildControl__control11()
        Dim scriptManagerCtl As Telerik.Web.UI.RadScriptManager
        Dim literal12 As System.Web.UI.LiteralControl
        Dim filterCtl As Telerik.Web.UI.RadFilter
        Dim literal13 As System.Web.UI.LiteralControl
        Dim ajaxManagerCtl As Telerik.Web.UI.RadAjaxManager
        Dim literal121 As System.Web.UI.LiteralControl
        Dim outerPageContainerCtl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim literal731 As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = formCtl
        parser.AddParsedSubObject(literal11)
        ' The script manager is added before the filter, the AJAX manager and the container.
        ' Controls that need a script manager expect it earlier in the page, so it should stay
        ' first.
        scriptManagerCtl = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManagerCtl)
        literal12 = __BuildControl__control12()
        parser.AddParsedSubObject(literal12)
        filterCtl = __BuildControlRadFilter1()
        parser.AddParsedSubObject(filterCtl)
        literal13 = __BuildControl__control13()
        parser.AddParsedSubObject(literal13)
        ajaxManagerCtl = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManagerCtl)
        literal121 = __BuildControl__control121()
        parser.AddParsedSubObject(literal121)
        ' The outer container is the form's last control. The whole nested tree beneath it,
        ' including every hidden box and button, is built during this one call.
        outerPageContainerCtl = __BuildControlouterPageContainer()
        parser.AddParsedSubObject(outerPageContainerCtl)
        literal731 = __BuildControl__control731()
        parser.AddParsedSubObject(literal731)
        Me.__PageInspector_SetTraceData(New Object() {formCtl, Nothing, 31839, 141345, False})
        Return formCtl
    End Function

    ''' <summary>
    ''' The final literal of the page, carrying the closing body and html tags, each followed by a
    ''' CRLF.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control732() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173184, 20, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the page's top-level children in order: a leading literal, the head, a separator,
    ''' form1 and the closing-tag literal. __ctrl is the page instance that FrameworkInitialize
    ''' passes in.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_viewpasswords_aspx)
        ' View state encryption is forced to Always before any control is built, so it applies
        ' regardless of what individual controls request.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        ' Culture is initialized before the first control is created, so anything
        ' culture-sensitive during construction uses the culture it sets.
        InitializeCulture()
        Dim literal2 As System.Web.UI.LiteralControl = __BuildControl__control2()
        Dim headCtl As System.Web.UI.HtmlControls.HtmlHead
        Dim literal10 As System.Web.UI.LiteralControl
        Dim formCtl As System.Web.UI.HtmlControls.HtmlForm
        Dim literal732 As System.Web.UI.LiteralControl
        ' The page itself receives parsed children through IParserAccessor, the same way the form
        ' and the div do, so these calls fix the top-level order.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal2)
        headCtl = __BuildControlHead1()
        parser.AddParsedSubObject(headCtl)
        literal10 = __BuildControl__control10()
        parser.AddParsedSubObject(literal10)
        formCtl = __BuildControlform1()
        parser.AddParsedSubObject(formCtl)
        literal732 = __BuildControl__control732()
        parser.AddParsedSubObject(literal732)
    End Sub

    ''' <summary>
    ''' Runs the base initialization first, then installs the string resource pointer, builds the
    ''' control tree, registers file dependencies and sets the request validation mode, in that
    ''' order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The string resource pointer is set before __BuildControlTree runs, so it is in place for
        ' every builder that executes during tree construction.
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        ' File dependencies are registered only after the full tree exists.
        Me.AddWrappedFileDependencies(__fileDependencies)
        ' ValidateRequestMode.Disabled is set on the page once the tree is built. Child controls
        ' left at their default Inherit mode take this setting.
        Me.ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    ''' <summary>
    ''' Returns the same fixed integer on every call; the result does not depend on instance state
    ''' or the request.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1054594752
    End Function

    ''' <summary>
    ''' Adds no behavior of its own; the request context goes straight to the base class, which
    ''' drives the page lifecycle.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
