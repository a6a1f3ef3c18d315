Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Shared by all instances of the page class. The first instance that finds it False fills
    ''' __stringResource and __fileDependencies and then sets it True, so later instances skip that
    ''' work.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Holds the page's static markup resource, read by ReadStringResource. WriteUTF8ResourceString
    ''' in __Render__control8 copies byte ranges out of it, so the offsets used there must fall
    ''' inside this resource.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Wrapped list of the two files the compiled page depends on, the .aspx markup and its
    ''' code-behind, as returned by GetWrappedFileDependencies.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Each of these three shared fields is resolved once, when the type initializes, through
    ''' __PageInspector_LoadHelper. A Nothing value turns the matching trace wrapper into a no-op.
    ''' </summary>
    Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

    Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")

    Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/viewpasswords.aspx"
        If Not passwords_shared_viewpasswords_aspx.__initialized Then
            passwords_shared_viewpasswords_aspx.__stringResource = Me.ReadStringResource()
            ' New String(1) {} declares upper bound 1, which gives two slots: one for the markup
            ' file and one for its code-behind.
            Dim dependencies As String() = New String(1) {}
            dependencies(0) = "~/passwords/shared/viewpasswords.aspx"
            dependencies(1) = "~/passwords/shared/viewpasswords.aspx.vb"
            passwords_shared_viewpasswords_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            passwords_shared_viewpasswords_aspx.__initialized = True
        End If
        ' ScriptTimeout is in seconds and is set on every instantiation, outside the
        ' first-instance guard. 30000000 / 86400 is about 347 days, so in practice this timeout
        ' does not cut requests short.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False turns off automatic binding of page events by method name, so
    ''' Page_Load-style handlers run only if they are attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 240, 31, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Looks up the helper type by its assembly-qualified name with throwOnError False. When that
    ''' assembly can't be loaded, GetType returns Nothing and so does this function; GetMethod also
    ''' yields Nothing for an unknown name. Every wrapper below treats Nothing as tracing switched
    ''' off.
    ''' </summary>
    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
        Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=15.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' ParamArray accepts either separate values or a ready Object array. Every caller in these
    ''' files passes an array, which is handed on unchanged as the argument list. Invoke is called
    ''' with no target object.
    ''' </summary>
    Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Begin and End calls come in pairs around each write, as in __Render__control8. End receives
    ''' only the writer.
    ''' </summary>
    Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
        If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
            __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
        If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
            __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
        ' HtmlLink resolves the ~ app-relative Href against the application path when it renders.
        ' The script tags in __BuildControl__control6 are literal text, and their src values are
        ' written exactly as given.
        __ctrl.Href = "~/App_Themes/stylesheet-8000.css"
        ' rel and type are set through IAttributeAccessor and rendered as plain attributes on the
        ' link tag.
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 309, 81, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
        __ctrl.Href = "~/App_Themes/Menu.Metro.css"
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 396, 76, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
        __ctrl.Href = "~/App_Themes/DataViz/2016.3.914/kendo.dataviz.min.css"
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 478, 102, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control6() As System.Web.UI.LiteralControl
        ' jQuery is listed first because jquery-ui expects jQuery to be loaded already when its
        ' file runs.
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl( _
            vbCrLf & _
            "    <script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & _
            "    <script type=""text/javascript"" src=""/App_JScript/xss.js""></script>" & vbCrLf & _
            "    <script type=""text/javascript"" src=""/App_JScript/cs_library-8397.min.js""></script>" & vbCrLf & _
            "    <script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script>" & vbCrLf & _
            "    <script type=""text/javascript"" src=""/App_JScript/jquery-ui.min.js""></script> <!-- required to allow filtering on the pie charts -->" & vbCrLf & _
            "    <script type=""text/javascript"" src=""/App_JScript/DataViz/2016.3.914/kendo.dataviz.min.js""></script>" & vbCrLf & _
            "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 580, 575, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlTitle
        ' The title element is created empty here. Any text it shows has to be set on it later in
        ' the request.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTitle = New System.Web.UI.HtmlControls.HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1155, 15, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim __ctrl As System.Web.UI.WebControls.Literal = New System.Web.UI.WebControls.Literal()
        ' Storing the control in the litHead member lets page code set its text directly instead
        ' of finding the control by ID.
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1172, 43, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control8() As Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
        ' This RadCodeBlock has no child markup. The delegate makes __Render__control8 produce all
        ' of its output at render time.
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control8))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1217, 980, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes three pieces in a fixed order that together form one block: bytes 0 to 348 of the
    ''' string resource, then a skin image URL computed per request, then 440 bytes starting at
    ''' offset 349 (349 + 440 = 789). The two resource ranges are adjacent, so moving either offset
    ''' would drop or repeat text around the URL. The lengths 349 and 440 also appear in the
    ''' matching BeginRenderTracing calls.
    ''' </summary>
    Private Sub __Render__control8(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 1254, 349, True})
        Me.WriteUTF8ResourceString(__w, 0, 349, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 1603, 131, False})
        ' The URL comes from Telerik's skin registrar for the Metro sprite associated with
        ' RadGrid. Because it is produced at run time, it can't be stored as fixed text in the
        ' resource.
        __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 1734, 440, True})
        Me.WriteUTF8ResourceString(__w, 349, 440, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
        ' Page-level CSS written as literal text. It is fixed, so it needs no resource offsets or
        ' per-request work.
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl( _
            vbCrLf & _
            "<style type=""text/css"">" & vbCrLf & _
            "    " & vbCrLf & _
            "   #searchSubmit1{  " & vbCrLf & _
            "       margin-top: 2px;" & vbCrLf & _
            "       position: absolute;" & vbCrLf & _
            vbTab & "   margin-left: -21px !important;" & vbCrLf & _
            vbTab & "   " & vbCrLf & _
            "   } " & vbCrLf & _
            vbCrLf & _
            "   .rcbSeparator" & vbCrLf & _
            "     {" & vbCrLf & _
            "         height: 2px !important;" & vbCrLf & _
            "     }" & vbCrLf & _
            "   " & vbCrLf & _
            "   /* When hovering over a bar, Kendo dynamically adds a bar as the last child of the SVG element that works as an overlay. So, effectively, we're hovering over the last (dynamically added) child */   " & vbCrLf & _
            "   svg > path:last-child {cursor:pointer;}" & vbCrLf & _
            "   svg {cursor:default}" & vbCrLf & _
            "</style>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2197, 514, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"
        ' As with control8, rendering goes through a delegate, here __RenderRadCodeBlock1. The
        ' block is also kept in the RadCodeBlock1 member.
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2711, 29072, False})
        Return __ctrl
    End Function

End Class
End Namespace
