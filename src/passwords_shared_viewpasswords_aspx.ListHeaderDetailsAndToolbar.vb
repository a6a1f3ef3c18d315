' Builds the server controls for one region of the password list page: a header strip of icons,
' labels and help links, then a toolbar of link buttons, then the first items of a grid layout
' drop-down. Each builder creates one control and stores it in the page field of the same name
' where the page has one. It then applies the page's stylesheet skin, sets fixed properties and
' returns the control. Container builders call their child builders one after another and add each
' result with AddParsedSubObject, so the order of those calls is the order the HTML renders. Each
' builder ends by passing a five-element array, with the control first, to
' __PageInspector_SetTraceData.
Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Builds the label that shows site location text. No Text is set here, so the label
        ''' renders empty unless page code assigns SiteLocationLabel.Text after the tree is built.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlSiteLocationLabel() As WebControls.Label
            Dim built As New WebControls.Label()
            ' The field is assigned before any property is set, so the page field and the returned
            ' object are the same instance from the start.
            SiteLocationLabel = built
            ' The skin is applied before the explicit settings below, so the ID and style set here
            ' take precedence over any skin value for the same setting.
            built.ApplyStyleSheetSkin(Me)
            built.ID = "SiteLocationLabel"
            ' The style goes in as a raw attribute string, the same way it would appear in markup.
            ' The 3px right padding separates this label from the shared/private icon that follows
            ' it.
            DirectCast(built, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px; padding-right: 3px;")
            ' The array holds the control, Nothing, two integers and a flag. In this file the flag
            ' is True for each literal text control and False for each other control or item.
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 47273
            traceData(3) = 154
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the whitespace literal that sits between the site location label and the
        ''' shared/private icon. It carries the markup's line break and indentation into the HTML,
        ''' where a browser collapses it to a single space.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control144() As LiteralControl
            Dim built As New LiteralControl(vbCrLf & "                                    ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 47427
            traceData(3) = 38
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the small icon shown just before the shared/private label, stored in
        ''' SharedPrivateImage so page code can reach it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlSharedPrivateImage() As WebControls.Image
            Dim built As New WebControls.Image()
            SharedPrivateImage = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "SharedPrivateImage"
            ' The "~/" prefix makes the URL resolve against the application root at render time,
            ' so the icon is found even when the site runs under a virtual directory.
            built.ImageUrl = "~/images/black-administration-16.png"
            ' Baseline alignment sits the icon on the text baseline of the surrounding labels
            ' instead of centring it.
            built.ImageAlign = WebControls.ImageAlign.Baseline
            ' WebControls.Image has no typed CausesValidation member, so this value is written out
            ' only as a plain attribute on the rendered img tag.
            DirectCast(built, IAttributeAccessor).SetAttribute("CausesValidation", "false")
            ' The style draws the icon at 14 by 14 pixels and uses a negative bottom margin of 2
            ' pixels to drop it slightly, so it lines up with the 14px label text next to it.
            DirectCast(built, IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; margin-bottom: -2px; padding-right: 1px;")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 47465
            traceData(3) = 223
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the whitespace literal between the shared/private icon and its label, which
        ''' renders as a single space in the browser.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control145() As LiteralControl
            Dim built As New LiteralControl(vbCrLf & "                                    ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 47688
            traceData(3) = 38
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the label for the shared/private text. It uses the same font as the site location
        ''' label but has no right padding, because a whitespace literal follows it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlSharedPrivateLabel() As WebControls.Label
            Dim built As New WebControls.Label()
            SharedPrivateLabel = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "SharedPrivateLabel"
            DirectCast(built, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px;")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 47726
            traceData(3) = 135
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the whitespace literal that separates the shared/private label from the
        ''' permissions label.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control146() As LiteralControl
            Dim built As New LiteralControl(vbCrLf & "                                    ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 47861
            traceData(3) = 38
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the permissions label. Its style matches the shared/private label, so the two
        ''' read as one run of text. Its text is also left to page code.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPermissionsLabel() As WebControls.Label
            Dim built As New WebControls.Label()
            PermissionsLabel = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "PermissionsLabel"
            DirectCast(built, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px;")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 47899
            traceData(3) = 133
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the whitespace literal between the permissions label and the Guide link.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control147() As LiteralControl
            Dim built As New LiteralControl(vbCrLf & "                                    ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 48032
            traceData(3) = 38
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the icon placed inside the Guide link. The zero border stops browsers that
        ''' outline images inside links from drawing a frame around it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlViewGuideImage() As WebControls.Image
            Dim built As New WebControls.Image()
            ViewGuideImage = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "ViewGuideImage"
            built.ImageUrl = "~/images/black-guide-16.png"
            built.ImageAlign = WebControls.ImageAlign.Baseline
            ' The 3px negative bottom margin here is one pixel more than the shared/private icon
            ' uses, because this icon sits inside a link rather than directly beside a label.
            DirectCast(built, IAttributeAccessor).SetAttribute("style", "margin-bottom: -3px; border: 0px;")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 48256
            traceData(3) = 151
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the literal holding the word Guide with surrounding line breaks. After the icon,
        ''' it becomes the visible text of the Guide link.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control148() As LiteralControl
            Dim built As New LiteralControl(vbCrLf & "                                        Guide" & vbCrLf & "                                    ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 48407
            traceData(3) = 85
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the Guide link. OnClientClick calls OpenGuideWindow() in the browser, and "return
        ''' false" cancels the link's postback, so clicking it never reaches the server.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlViewGuideButton() As WebControls.LinkButton
            Dim built As New WebControls.LinkButton()
            ViewGuideButton = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "ViewGuideButton"
            built.CssClass = "stLink"
            ' CausesValidation is off, so a click does not trigger page validators even if the
            ' client script is bypassed and a postback happens.
            built.CausesValidation = False
            built.OnClientClick = "OpenGuideWindow(); return false;"
            ' The icon is built and added before the text literal, so it renders to the left of
            ' the word Guide. Swapping the two AddParsedSubObject calls would put the icon after
            ' the text.
            Dim guideImage As WebControls.Image = __BuildControlViewGuideImage()
            Dim guideText As LiteralControl
            Dim parser As IParserAccessor = built
            parser.AddParsedSubObject(guideImage)
            guideText = __BuildControl__control148()
            parser.AddParsedSubObject(guideText)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 48070
            traceData(3) = 439
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the literal after the Guide link. Its leading &amp;nbsp; keeps a gap between the
        ''' Guide and Strength Policy links that the browser will not collapse or break across
        ''' lines.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control149() As LiteralControl
            Dim built As New LiteralControl("&nbsp;" & vbCrLf & "                                    ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 48509
            traceData(3) = 44
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the icon for the Strength Policy link, styled like the Guide icon so both links
        ''' line up.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPasswordStrengthImage() As WebControls.Image
            Dim built As New WebControls.Image()
            PasswordStrengthImage = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "PasswordStrengthImage"
            built.ImageUrl = "~/images/black-strength-policies-16.png"
            built.ImageAlign = WebControls.ImageAlign.Baseline
            DirectCast(built, IAttributeAccessor).SetAttribute("style", "margin-bottom: -3px; border: 0px;")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 48815
            traceData(3) = 170
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the literal with the words Strength Policy, which becomes the link text after the
        ''' icon.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control150() As LiteralControl
            Dim built As New LiteralControl(vbCrLf & "                                        Strength Policy" & vbCrLf & "                                    ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 48985
            traceData(3) = 95
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the Strength Policy link. Like the Guide link, it works only on the client and is
        ''' stored in PasswordStrengthButton.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPasswordStrengthButton() As WebControls.LinkButton
            Dim built As New WebControls.LinkButton()
            PasswordStrengthButton = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "PasswordStrengthButton"
            built.CssClass = "stLink"
            built.CausesValidation = False
            ' The script calls openMyRadWindow on top, the outermost browser window, so the
            ' function is found even when this page is loaded inside a frame. It passes the help
            ' page URL and two numeric arguments, and "return false" stops the postback.
            built.OnClientClick = "top.openMyRadWindow('/help/passwordstrength.aspx?PasswordStrengthPolicyID=', 700, 710); return false;"
            ' The icon is added before the text literal, which matches the order used for the
            ' Guide link.
            Dim strengthImage As WebControls.Image = __BuildControlPasswordStrengthImage()
            Dim strengthText As LiteralControl
            Dim parser As IParserAccessor = built
            parser.AddParsedSubObject(strengthImage)
            strengthText = __BuildControl__control150()
            parser.AddParsedSubObject(strengthText)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 48553
            traceData(3) = 544
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the trailing whitespace literal that closes the content of the
        ''' GridHeaderInformation div.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control151() As LiteralControl
            Dim built As New LiteralControl(vbCrLf & "                                ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 49097
            traceData(3) = 34
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the div that holds the whole header strip. Each child builder is called from
        ''' here, in order, and the finished div is stored in GridHeaderInformation.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlGridHeaderInformation() As HtmlControls.HtmlGenericControl
            Dim built As New HtmlControls.HtmlGenericControl("div")
            GridHeaderInformation = built
            built.ID = "GridHeaderInformation"
            ' Visible is set to True explicitly. If page code sets it to False, the div and all of
            ' its children stop rendering together, because a hidden control does not render its
            ' children.
            built.Visible = True
            ' The nowrap style keeps the checkbox, labels and links on one line even when the cell
            ' is narrow.
            DirectCast(built, IAttributeAccessor).SetAttribute("style", "white-space: nowrap;")
            ' The leading literal is built before the parser reference exists, but it is still the
            ' first child added, so it renders first.
            Dim leadingLiteral As LiteralControl = __BuildControl__control141()
            Dim sharedPrivateText As WebControls.Label
            Dim afterSharedPrivateLabel As LiteralControl
            Dim permissionsText As WebControls.Label
            Dim afterPermissions As LiteralControl
            Dim guideButton As WebControls.LinkButton
            Dim afterGuide As LiteralControl
            Dim strengthButton As WebControls.LinkButton
            Dim trailingLiteral As LiteralControl
            Dim favoriteCheckBox As WebControls.CheckBox
            Dim afterFavorite As LiteralControl
            Dim siteLocationIcon As WebControls.Image
            Dim afterSiteLocationImage As LiteralControl
            Dim siteLocationText As WebControls.Label
            Dim afterSiteLocationLabel As LiteralControl
            Dim sharedPrivateIcon As WebControls.Image
            Dim afterSharedPrivateImage As LiteralControl
            ' The local variables are declared in a different order from the one used to add them,
            ' and only the add order counts. The div renders: leading literal, favourite checkbox,
            ' site location icon and label, shared/private icon and label, permissions label,
            ' Guide link, Strength Policy link and trailing literal, with a whitespace literal
            ' after each item.
            Dim parser As IParserAccessor = built
            parser.AddParsedSubObject(leadingLiteral)
            ' The favourite checkbox comes first after the leading whitespace, so it sits at the
            ' far left of the strip.
            favoriteCheckBox = __BuildControlFavoritePasswordList()
            parser.AddParsedSubObject(favoriteCheckBox)
            afterFavorite = __BuildControl__control142()
            parser.AddParsedSubObject(afterFavorite)
            siteLocationIcon = __BuildControlSiteLocationImage()
            parser.AddParsedSubObject(siteLocationIcon)
            afterSiteLocationImage = __BuildControl__control143()
            parser.AddParsedSubObject(afterSiteLocationImage)
            siteLocationText = __BuildControlSiteLocationLabel()
            parser.AddParsedSubObject(siteLocationText)
            afterSiteLocationLabel = __BuildControl__control144()
            parser.AddParsedSubObject(afterSiteLocationLabel)
            sharedPrivateIcon = __BuildControlSharedPrivateImage()
            parser.AddParsedSubObject(sharedPrivateIcon)
            afterSharedPrivateImage = __BuildControl__control145()
            parser.AddParsedSubObject(afterSharedPrivateImage)
            sharedPrivateText = __BuildControlSharedPrivateLabel()
            parser.AddParsedSubObject(sharedPrivateText)
            afterSharedPrivateLabel = __BuildControl__control146()
            parser.AddParsedSubObject(afterSharedPrivateLabel)
            permissionsText = __BuildControlPermissionsLabel()
            parser.AddParsedSubObject(permissionsText)
            afterPermissions = __BuildControl__control147()
            parser.AddParsedSubObject(afterPermissions)
            ' The links are added after all the labels, so they appear at the right end of the
            ' strip, in the order Guide then Strength Policy.
            guideButton = __BuildControlViewGuideButton()
            parser.AddParsedSubObject(guideButton)
            afterGuide = __BuildControl__control149()
            parser.AddParsedSubObject(afterGuide)
            strengthButton = __BuildControlPasswordStrengthButton()
            parser.AddParsedSubObject(strengthButton)
            trailingLiteral = __BuildControl__control151()
            parser.AddParsedSubObject(trailingLiteral)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 46578
            traceData(3) = 2559
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the literal that closes a td, tr and table opened earlier in the markup. Because
        ''' it follows the header div, the header strip stays inside that table cell. Moving this
        ''' literal would leave the table unbalanced.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control152() As LiteralControl
            Dim built As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                         </tr>" & vbCrLf & "                         </table>                       " & vbCrLf & "                        " & vbCrLf & "                        ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 49137
            traceData(3) = 177
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the RadCodeBlock that wraps the list title, the clear-filter button, the API
        ''' information block and the header strip, and stores it in RadCodeBlock2.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
            Dim built As New RadCodeBlock()
            RadCodeBlock2 = built
            built.ID = "RadCodeBlock2"
            Dim leadingLiteral As LiteralControl = __BuildControl__control131()
            Dim listTitle As HtmlControls.HtmlGenericControl
            Dim afterTitle As LiteralControl
            Dim clearFilterButton As WebControls.LinkButton
            Dim afterClearFilter As LiteralControl
            Dim apiInfo As HtmlControls.HtmlGenericControl
            Dim afterApiInfo As LiteralControl
            Dim gridHeader As HtmlControls.HtmlGenericControl
            Dim trailingLiteral As LiteralControl
            ' The children are added in this order: leading literal, list title, literal,
            ' clear-filter button, literal, API information, literal, header div and closing
            ' markup. The title therefore renders above or before the header strip.
            Dim parser As IParserAccessor = built
            parser.AddParsedSubObject(leadingLiteral)
            listTitle = __BuildControlPasswordListTitle()
            parser.AddParsedSubObject(listTitle)
            afterTitle = __BuildControl__control134()
            parser.AddParsedSubObject(afterTitle)
            clearFilterButton = __BuildControlClearFilterButton2()
            parser.AddParsedSubObject(clearFilterButton)
            afterClearFilter = __BuildControl__control136()
            parser.AddParsedSubObject(afterClearFilter)
            apiInfo = __BuildControlAPIInformation()
            parser.AddParsedSubObject(apiInfo)
            afterApiInfo = __BuildControl__control140()
            parser.AddParsedSubObject(afterApiInfo)
            ' The header div must be added before the closing literal built by
            ' __BuildControl__control152, so that the table tags it closes surround the header.
            gridHeader = __BuildControlGridHeaderInformation()
            parser.AddParsedSubObject(gridHeader)
            trailingLiteral = __BuildControl__control152()
            parser.AddParsedSubObject(trailingLiteral)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 44407
            traceData(3) = 4930
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the literal with a blank line and indentation that follows the code block.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control153() As LiteralControl
            Dim built As New LiteralControl(vbCrLf & vbCrLf & "                        ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 49337
            traceData(3) = 28
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds a whitespace literal used as indentation in the toolbar area.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control154() As LiteralControl
            Dim built As New LiteralControl(vbCrLf & "                        ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 49448
            traceData(3) = 26
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds a further whitespace literal of the toolbar layout. It affects only the source
        ''' spacing of the HTML.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control155() As LiteralControl
            Dim built As New LiteralControl(vbCrLf & "                            ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 49561
            traceData(3) = 30
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the leading whitespace literal added first inside the ModifyActions2 div.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control156() As LiteralControl
            Dim built As New LiteralControl(vbCrLf & "                                ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 49655
            traceData(3) = 34
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the literal with the text Add, which is the only child of the Add link.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control157() As LiteralControl
            Dim built As New LiteralControl("Add")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 49779
            traceData(3) = 3
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the Add link. It has no OnClientClick, so a click posts back to the server.
        ''' Because CausesValidation is off, that postback skips page validation.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlAddButton2() As WebControls.LinkButton
            Dim built As New WebControls.LinkButton()
            AddButton2 = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "AddButton2"
            built.CssClass = "stLink"
            built.CausesValidation = False
            Dim buttonText As LiteralControl = __BuildControl__control157()
            Dim parser As IParserAccessor = built
            parser.AddParsedSubObject(buttonText)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 49689
            traceData(3) = 110
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the separator after the Add link. The &amp;nbsp; on both sides of the bar keep it
        ''' visually apart from the neighbouring links.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control158() As LiteralControl
            Dim built As New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 49799
            traceData(3) = 43
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the inline div around the Add link and its separator. Keeping both in one
        ''' container means that hiding this div removes the link and its bar together, so no stray
        ''' separator is left at the start of the toolbar.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlModifyActions2() As HtmlControls.HtmlGenericControl
            Dim built As New HtmlControls.HtmlGenericControl("div")
            ModifyActions2 = built
            built.ID = "ModifyActions2"
            ' "display:inline" keeps the div on the same line as the Documents and Permalink links
            ' instead of starting a new block.
            DirectCast(built, IAttributeAccessor).SetAttribute("style", "display:inline;")
            ' The children go in as leading whitespace, then the Add link, then the separator.
            Dim leadingLiteral As LiteralControl = __BuildControl__control156()
            Dim addButton As WebControls.LinkButton
            Dim separator As LiteralControl
            Dim parser As IParserAccessor = built
            parser.AddParsedSubObject(leadingLiteral)
            addButton = __BuildControlAddButton2()
            parser.AddParsedSubObject(addButton)
            separator = __BuildControl__control158()
            parser.AddParsedSubObject(separator)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 49591
            traceData(3) = 257
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the whitespace literal after the ModifyActions2 div.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control159() As LiteralControl
            Dim built As New LiteralControl(vbCrLf & "                            ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 49848
            traceData(3) = 30
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the literal with the text Documents for the Documents link.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control160() As LiteralControl
            Dim built As New LiteralControl("Documents")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 49974
            traceData(3) = 9
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the Documents link. Like the Add link, it has no client script, so a click posts
        ''' back without validation.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlDocumentsButton2() As WebControls.LinkButton
            Dim built As New WebControls.LinkButton()
            DocumentsButton2 = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "DocumentsButton2"
            built.CssClass = "stLink"
            built.CausesValidation = False
            Dim buttonText As LiteralControl = __BuildControl__control160()
            Dim parser As IParserAccessor = built
            parser.AddParsedSubObject(buttonText)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 49878
            traceData(3) = 122
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the separator between the Documents and Permalink links, with the same
        ''' &amp;nbsp;|&amp;nbsp; text used after Add.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control161() As LiteralControl
            Dim built As New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 50000
            traceData(3) = 43
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the literal with the text Permalink.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control162() As LiteralControl
            Dim built As New LiteralControl("Permalink")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 50198
            traceData(3) = 9
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the Permalink link, which works only on the client. openPasswordListPermalink()
        ''' runs in the browser and "return false" cancels the postback.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPermalinkButton2() As WebControls.LinkButton
            Dim built As New WebControls.LinkButton()
            PermalinkButton2 = built
            built.ApplyStyleSheetSkin(Me)
            built.ID = "PermalinkButton2"
            built.CssClass = "stLink"
            built.CausesValidation = False
            built.OnClientClick = "openPasswordListPermalink(); return false;"
            Dim buttonText As LiteralControl = __BuildControl__control162()
            Dim parser As IParserAccessor = built
            parser.AddParsedSubObject(buttonText)
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 50043
            traceData(3) = 181
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the separator after the Permalink link, which divides it from the grid layout
        ''' controls that follow.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control163() As LiteralControl
            Dim built As New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 50224
            traceData(3) = 43
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the whitespace literal that precedes the grid layout drop-down items.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control164() As LiteralControl
            Dim built As New LiteralControl(vbCrLf & "                                ")
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = built
            traceData(1) = Nothing
            traceData(2) = 50329
            traceData(3) = 34
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return built
        End Function

        ''' <summary>
        ''' Builds the first drop-down item, shown in italics as the prompt text. It has no Value,
        ''' unlike the two action items after it, which each carry a Value string.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control166() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            ' The skin is applied to the item before its text and font are set, so those settings
            ' override matching skin values.
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Grid Layout Actions..."
            item.Font.Italic = True
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 50616
            traceData(3) = 76
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' Builds the Save Grid Layout item, with the value "Save".
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control167() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Save Grid Layout"
            item.Value = "Save"
            ' The image path starts with "/" instead of "~/", so it is used as a site-root path
            ' and is not adjusted for an application virtual directory, unlike the header icons.
            item.ImageUrl = "/images/black-save-16.png"
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 50734
            traceData(3) = 101
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' Builds the item that resets the page size. Its Value is the string "10", so any code
        ''' that reads it as a record count has to convert it to a number.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control168() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 10 Records"
            item.Value = "10"
            ' Like the Save item, this icon path is site-root relative rather than
            ' application-relative.
            item.ImageUrl = "/images/black-bars-10-16.png"
            Dim traceData As Object() = New Object(4) {}
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 50877
            traceData(3) = 105
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function
    End Class
End Namespace
