Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    Public Sub __DataBind__control510(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString()) = "", "&nbsp;", MaskPassword(CStr(Me.Eval("Password")))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control509() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "MaskedPasswordAdminAreaDiv"
        __ctrl.Visible = False
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control510()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138009, 313, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control486(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control487()
        Dim __ctrl2, __ctrl3, __ctrl4, __ctrl5, __ctrl6 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control492()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control497()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control501()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control507()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControl__control509()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control486))
    End Sub

    Private Sub __Render__control486(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 133262, 46, True})
        __w.Write(vbCrLf & "                                            ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 133308, 41, False})
        If Session("HidePasswords") = False Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(0).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 134744, 189, True})
            __w.Write(vbCrLf & "                                            </div>" & vbCrLf & "                                                                                         " & vbCrLf & "                                            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(1).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 136298, 98, True})
            __w.Write(vbCrLf & "                                            </div>" & vbCrLf & "                                            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 136396, 10, False})
        Else
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(2).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 137005, 46, True})
            __w.Write(vbCrLf & "                                            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 137051, 11, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        parameterContainer.Controls(3).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 137700, 92, True})
        __w.Write(vbCrLf & "                                            " & vbCrLf & "                                            ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        parameterContainer.Controls(4).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 137961, 48, True})
        __w.Write(vbCrLf & vbCrLf & "                                            ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        parameterContainer.Controls(5).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 138322, 44, True})
        __w.Write(vbCrLf & vbCrLf & "                                        ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control485() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control486), Nothing)
        __ctrl.HeaderText = "Password"
        __ctrl.UniqueName = "Password"
        __ctrl.DataField = "Password"
        __ctrl.AllowFiltering = False
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control513() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("  " & vbCrLf & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138683, 48, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control514() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordStrengthImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control514
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138731, 224, False})
        Return __ctrl
    End Function

    Public Sub __DataBinding__control514(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(GetPasswordStrengthImage(System.Web.UI.DataBinder.Eval(Container.DataItem, "PasswordStrength").ToString()), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control515() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138955, 42, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control512(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control513()
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control514()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control515()
        __parser.AddParsedSubObject(__ctrl3)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control511() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control512), Nothing)
        __ctrl.HeaderText = "Password Strength"
        __ctrl.UniqueName = "PasswordStrength"
        __ctrl.DataField = "PasswordStrength"
        __ctrl.AllowFiltering = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control516() As Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn = New Telerik.Web.UI.GridDateTimeColumn()
        __ctrl.DataField = "LastUpdated"
        __ctrl.HeaderText = "Password Last Updated"
        __ctrl.SortExpression = "LastUpdated"
        __ctrl.UniqueName = "LastUpdated"
        __ctrl.DataType = GetType(System.DateTime)
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(165, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(165, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control519() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                             ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139817, 47, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control521() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139904, 51, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control522() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ResetStatusImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CommandName = "FilterAuditing"
        __ctrl.OnClientClick = "ShowAuditingFiltering();"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control522
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139955, 307, False})
        Return __ctrl
    End Function

    Public Sub __DataBinding__control522(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.CommandArgument = System.Convert.ToString(String.Format("{0}", Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture)
        target.ImageUrl = System.Convert.ToString(Me.Eval("ResetImage").ToString(), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control523() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140262, 51, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control525() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control525
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140502, 36, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control525(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(Me.Eval("ResetTooltip").ToString(), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control524() As Telerik.Web.UI.RadToolTip
        Dim __ctrl As Telerik.Web.UI.RadToolTip = New Telerik.Web.UI.RadToolTip()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ResetRadToolTip"
        __ctrl.TargetControlID = "ResetStatusImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        __ctrl.Sticky = True
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control525()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140313, 246, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control526() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                             ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140559, 47, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control520() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "NoPendingReset"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control521()
        Dim __ctrl2 As System.Web.UI.WebControls.ImageButton
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As Telerik.Web.UI.RadToolTip
        Dim __ctrl5 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control522()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control523()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control524()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control526()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139864, 748, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control527() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140612, 46, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control529() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                Queued&nbsp;&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140696, 68, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control530() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PendingResetImage"
        __ctrl.CommandName = "RefreshGridsPendingReset"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/white-info-16.png"
        __ctrl.OnClientClick = "displayPopupMessage('Grids have been refreshed.');"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140764, 268, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control531() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141032, 50, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control532() As Telerik.Web.UI.RadToolTip
        Dim __ctrl As Telerik.Web.UI.RadToolTip = New Telerik.Web.UI.RadToolTip()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PendingResetToolTip"
        __ctrl.TargetControlID = "PendingResetImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        __ctrl.Sticky = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141082, 215, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control533() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                             ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141297, 47, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control528() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PendingReset"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control529()
        Dim __ctrl2 As System.Web.UI.WebControls.ImageButton
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As Telerik.Web.UI.RadToolTip
        Dim __ctrl5 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control530()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control531()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control532()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control533()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140658, 692, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control534() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141350, 42, True})
        Return __ctrl
    End Function

End Class
End Namespace
