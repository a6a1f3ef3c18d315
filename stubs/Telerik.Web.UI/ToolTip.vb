' Stands in for Telerik.Web.UI (which cannot be had here): the tool tip. Its Text or child controls render in a
' hidden box shown while the mouse is over the control named by TargetControlID (same naming container).

Namespace Telerik.Web.UI
    Public Enum ToolTipPosition
        BottomCenter
    End Enum

    Public Enum ToolTipRelativeDisplay
        Element
    End Enum

    Public Class RadToolTip
        Inherits WebControl
        Public Property TargetControlID As String
        Public Property Text As String
        Public Property RelativeTo As ToolTipRelativeDisplay
        Public Property Position As ToolTipPosition
        Public Property Skin As String
        Public Property Sticky As Boolean

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Shim.Register(Page)
        End Sub

        Protected Overrides Sub Render(w As HtmlTextWriter)
            w.AddStyleAttribute("display", "none")
            w.AddStyleAttribute("position", "absolute")
            w.AddStyleAttribute("z-index", "200")
            MyBase.Render(w)
            Dim target = If(TargetControlID <> "", NamingContainer.FindControl(TargetControlID), Nothing)
            If target IsNot Nothing AndAlso target.Visible Then
                w.Write("<script type=""text/javascript"">__rad.tt(" & HttpUtility.JavaScriptStringEncode(ClientID, True) & "," & HttpUtility.JavaScriptStringEncode(target.ClientID, True) & ");</script>")
            End If
        End Sub

        Protected Overrides Sub RenderContents(w As HtmlTextWriter)
            If Text <> "" Then w.Write(Text)
            MyBase.RenderContents(w)
        End Sub
    End Class
End Namespace
