Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control126() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43141, 27, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the image button that clears the search box and returns it to its caller.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlEraseButton() As ImageButton
        Dim __ctrl As ImageButton = New ImageButton()
        ' Storing the control in the page member lets code-behind read or change it. The plain
        ' literals below skip this step, so they can be reached only through the control tree.
        Me.EraseButton = __ctrl
        ' Stylesheet-theme skin values are applied here, before the explicit properties below, so
        ' every property set after this call overrides the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EraseButton"
        __ctrl.BorderStyle = BorderStyle.None
        ' A zero-pixel border together with BorderStyle None keeps the browser from drawing a
        ' frame around the icon.
        __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/black-clean-16.png"
        __ctrl.ToolTip = "Click to clear the search textbox"
        ' Set as a raw attribute, this style is written into the tag verbatim. Absolute
        ' positioning with a -40px left margin shifts the button 40 pixels left of where it would
        ' otherwise sit, over the content before it, and !important keeps stylesheet rules from
        ' replacing that margin.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 4px; position: absolute; margin-left: -40px !important;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43168, 245, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens an inline div that a later literal closes. This opening tag and the literal holding
    ''' two closing div tags must stay balanced, so editing either fragment means checking the
    ''' other.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control127() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & "                        <div style=""display: inline; vertical-align: middle;"">" & vbCrLf & "                            &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43413, 117, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the information icon button. Its client handler returns false, so the browser runs
    ''' openSearchHelp and then cancels the postback an ImageButton would otherwise submit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImg1() As ImageButton
        Dim __ctrl As ImageButton = New ImageButton()
        Me.Img1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Img1"
        ' The src goes in as a raw attribute rather than through ImageUrl. The root-relative path
        ' is therefore written out unchanged instead of being resolved against the application
        ' root the way the ~ path of EraseButton is.
        CType(__ctrl, IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")
        __ctrl.OnClientClick = "openSearchHelp(); return false;"
        ' An empty alt marks the icon as decorative, so screen readers skip it.
        CType(__ctrl, IAttributeAccessor).SetAttribute("alt", "")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; margin-bottom: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43530, 214, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control128() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43744, 26, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the icon shown inside the Screen Options link. It is a plain HTML image with no skin
    ''' and no postback, and its inline style sizes it to 14 by 14 pixels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlScreenOptionsIcon() As HtmlImage
        Dim __ctrl As HtmlImage = New HtmlImage()
        Me.ScreenOptionsIcon = __ctrl
        __ctrl.ID = "ScreenOptionsIcon"
        __ctrl.Src = "/images/black-screen-options-16.png"
        __ctrl.Alt = ""
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; border-style: none; padding-right: 3px; margin-bottom: -1px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43942, 190, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text shown after the icon inside the Screen Options link. The surrounding line breaks render
    ''' as whitespace, which browsers collapse to a single space.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control129() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            Screen Options" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44132, 70, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Screen Options link from two children, the icon and the text literal.
    ''' OnClientClick returns false, so a click only runs OpenScreenOptions in the browser and never
    ''' posts back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLinkButton2() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.LinkButton2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton2"
        __ctrl.CssClass = "stLink"
        ' With validation off, no validators would run even if the client script were changed to
        ' let the postback through.
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "OpenScreenOptions(); return false;"
        Dim __icon As HtmlImage = Me.__BuildControlScreenOptionsIcon()
        Dim __text As LiteralControl
        Dim __parser As IParserAccessor = __ctrl
        ' The icon is added first, so when the text literal arrives the link already has a child
        ' and keeps the literal as a second child instead of turning it into the Text property.
        ' Adding the text first would render the text before the icon.
        __parser.AddParsedSubObject(__icon)
        __text = Me.__BuildControl__control129()
        __parser.AddParsedSubObject(__text)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43770, 449, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the two divs opened earlier, adds a line break, and leaves a markup comment in the
    ''' output; the table that follows comes from the next literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control130() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        </div>" & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                        <!-- Beginning of Passwords Grid -->" & vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44219, 188, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens a full-width, no-wrap table row whose first cell is 20px high. That cell stays open
    ''' until the literal that ends it with a closing td and starts the right-aligned cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control131() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                         <table cellpadding=""0"" cellspacing=""0"" style=""width: 100%; white-space: nowrap;"">" & vbCrLf & "                         <tr>" & vbCrLf & "                            <td style=""height: 20px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44463, 229, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the image at the start of the title. Only the skin and the baseline alignment are
    ''' applied here; no image source is assigned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPasswordListImage() As WebControls.Image
        Dim __ctrl As WebControls.Image = New WebControls.Image()
        Me.PasswordListImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListImage"
        __ctrl.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44850, 73, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the label for the list description with an inline font-family and 13px size; its text
    ''' is not set here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDescriptionLabel() As Label
        Dim __ctrl As Label = New Label()
        Me.DescriptionLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DescriptionLabel"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 13px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45088, 133, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control132() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45221, 42, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the information icon that follows the description. It is a plain Image, not a button,
    ''' so clicking it never posts back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMoreDescriptionImage() As WebControls.Image
        Dim __ctrl As WebControls.Image = New WebControls.Image()
        Me.MoreDescriptionImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MoreDescriptionImage"
        CType(__ctrl, IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; border-style: none; margin-bottom: -3px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45263, 169, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control133() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45432, 38, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the span that wraps the description. Its children are added as label, whitespace,
    ''' info icon, whitespace, and the span renders them in exactly that order because it keeps
    ''' default rendering.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDescriptionSpan() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Me.DescriptionSpan = __ctrl
        __ctrl.ID = "DescriptionSpan"
        ' The negative top margin nudges the span up by three pixels.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -3px;")
        Dim __label As Label = Me.__BuildControlDescriptionLabel()
        Dim __literal1 As LiteralControl
        Dim __image As WebControls.Image
        Dim __literal2 As LiteralControl
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__label)
        __literal1 = Me.__BuildControl__control132()
        __parser.AddParsedSubObject(__literal1)
        __image = Me.__BuildControlMoreDescriptionImage()
        __parser.AddParsedSubObject(__image)
        __literal2 = Me.__BuildControl__control133()
        __parser.AddParsedSubObject(__literal2)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45020, 457, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the title div from two children, the list image at index 0 and the description span
    ''' at index 1, and installs __RenderPasswordListTitle as its render delegate.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPasswordListTitle() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.PasswordListTitle = __ctrl
        __ctrl.ID = "PasswordListTitle"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "title")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left; padding-right: 10px; white-space: nowrap;")
        Dim __image As WebControls.Image = Me.__BuildControlPasswordListImage()
        Dim __span As HtmlGenericControl
        Dim __parser As IParserAccessor = __ctrl
        ' The add order fixes the indexes the render delegate relies on. It renders Controls(0) as
        ' the image and Controls(1) as the span, so inserting or reordering children here changes
        ' what each index renders.
        __parser.AddParsedSubObject(__image)
        __span = Me.__BuildControlDescriptionSpan()
        __parser.AddParsedSubObject(__span)
        ' Once a render delegate is set, the div renders its contents through the delegate instead
        ' of its normal child rendering. This is what lets the session text sit between the two
        ' child controls.
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderPasswordListTitle))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44692, 120, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes the title div's contents in order: whitespace, child 0, two non-breaking spaces, the
    ''' list name from session, whitespace, child 1, and closing whitespace. For a session value of
    ''' A&amp;B, the output between the image and the span is &amp;nbsp;&amp;nbsp;A&amp;amp;B.
    ''' </summary>
    Private Sub __RenderPasswordListTitle(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 44812, 38, True})
        __w.Write(vbCrLf & "                                    ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        ' Renders the list image; the index assumes the child order set when the title div was
        ' built.
        parameterContainer.Controls(0).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 44923, 12, True})
        __w.Write("&nbsp;&nbsp;")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 44935, 47, False})
        ' The session value is converted to a string and HTML-encoded before it is written.
        ' Characters such as < or & in the stored name therefore show as text rather than being
        ' read as markup.
        __w.Write(Server.HtmlEncode(CStr(Session("PasswordList"))))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 44982, 38, True})
        __w.Write(vbCrLf & "                                    ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        ' Renders the description span, the second child added to the title div.
        parameterContainer.Controls(1).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 45477, 34, True})
        __w.Write(vbCrLf & "                                ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 45511, 6, False})
    End Sub

    ''' <summary>
    ''' Opens a floated div for the clear-filter link; the literal that follows the link closes it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control134() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                <div class=""clearFilter2"" style=""float: left; margin: 0; padding: 10px 0 0 0; font-size: 18px; white-space: nowrap;"">" & vbCrLf & "                                    &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45517, 195, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control135() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("Clear Filter")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45892, 12, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Clear Filter link, hidden at first by display:none in its style. Its client
    ''' handler does not return false, so after HideClearFilterButton2 runs, the click still posts
    ''' back with validation skipped.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlClearFilterButton2() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.ClearFilterButton2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ClearFilterButton2"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "HideClearFilterButton2();"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-size: 14px; display: none;")
        Dim __text As LiteralControl = Me.__BuildControl__control135()
        Dim __parser As IParserAccessor = __ctrl
        ' The link has no children yet, so this literal becomes the link's Text rather than a
        ' child control.
        __parser.AddParsedSubObject(__text)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45712, 209, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control136() As LiteralControl
        ' Closes the clear-filter div opened by the literal placed before the link.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45921, 75, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control137() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46100, 38, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the label for the list ID. FromArgb with three arguments takes red, green and blue at
    ''' full opacity, so 255, 51, 51 renders as #FF3333; the font size is a 14px FontUnit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPasswordListIDLabel() As Label
        Dim __ctrl As Label = New Label()
        Me.PasswordListIDLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListIDLabel"
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(255, 51, 51)
        __ctrl.Font.Size = New FontUnit(New Unit(14.0R, UnitType.Pixel))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46138, 100, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' A non-breaking space keeps the ID and key labels from running together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control138() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("&nbsp;" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46238, 44, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the API key label with the same colour and size as the ID label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAPIKey() As Label
        Dim __ctrl As Label = New Label()
        Me.APIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIKey"
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(255, 51, 51)
        __ctrl.Font.Size = New FontUnit(New Unit(14.0R, UnitType.Pixel))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46282, 87, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control139() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46369, 34, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the API information block. With Visible set to False, neither the block nor its two
    ''' labels render until server code sets Visible to True, though the labels are still created
    ''' and assigned to their members.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAPIInformation() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.APIInformation = __ctrl
        __ctrl.ID = "APIInformation"
        __ctrl.Visible = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 13px; white-space: nowrap;")
        Dim __literal1 As LiteralControl = Me.__BuildControl__control137()
        Dim __idLabel As Label
        Dim __literal2 As LiteralControl
        Dim __keyLabel As Label
        Dim __literal3 As LiteralControl
        ' Children are added as whitespace, ID label, spacer, key label, whitespace, and they
        ' render in that order.
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__literal1)
        __idLabel = Me.__BuildControlPasswordListIDLabel()
        __parser.AddParsedSubObject(__idLabel)
        __literal2 = Me.__BuildControl__control138()
        __parser.AddParsedSubObject(__literal2)
        __keyLabel = Me.__BuildControlAPIKey()
        __parser.AddParsedSubObject(__keyLabel)
        __literal3 = Me.__BuildControl__control139()
        __parser.AddParsedSubObject(__literal3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45996, 413, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the first table cell and opens a right-aligned, no-wrap cell with 9px of top padding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control140() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""padding-top: 9px; text-align: right; white-space: nowrap;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46409, 169, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control141() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46669, 38, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Favorite checkbox. AutoPostBack makes each tick or untick submit the form at
    ''' once, and with CausesValidation set to False, page validators cannot block that submission.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlFavoritePasswordList() As CheckBox
        Dim __ctrl As CheckBox = New CheckBox()
        Me.FavoritePasswordList = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FavoritePasswordList"
        __ctrl.Text = "Favorite"
        __ctrl.CausesValidation = False
        __ctrl.AutoPostBack = True
        __ctrl.ToolTip = "Click to mark Password List as one of your Favorites"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px; padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46707, 274, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control142() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46981, 38, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the site location image. Its ~ path is resolved against the application root when
    ''' rendered. The CausesValidation entry goes through SetAttribute, so it is written into the
    ''' tag as a plain HTML attribute rather than set as a property.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSiteLocationImage() As WebControls.Image
        Dim __ctrl As WebControls.Image = New WebControls.Image()
        Me.SiteLocationImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SiteLocationImage"
        __ctrl.ImageUrl = "~/images/black-building-16.png"
        __ctrl.ImageAlign = ImageAlign.Baseline
        CType(__ctrl, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; margin-bottom: -2px; padding-right: 1px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47019, 216, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal that follows the site location image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control143() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47235, 38, True})
        Return __ctrl
    End Function

End Class
End Namespace
