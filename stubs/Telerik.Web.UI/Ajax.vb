' Stands in for Telerik.Web.UI (which cannot be had here): the ajax manager and panels. Partial updates become
' full postbacks; $find(managerClientID).ajaxRequest(arg) posts back to the manager, which raises AjaxRequest.

Namespace Telerik.Web.UI
    Public Class AjaxClientEvents
        Public Property OnRequestStart As String
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits List(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection
    End Class

    Public Class AjaxSettingsCollection
        Inherits List(Of AjaxSetting)
    End Class

    Public Class AjaxRequestEventArgs
        Inherits EventArgs
        Public ReadOnly Property Argument As String
        Public Sub New(argument As String)
            Me.Argument = argument
        End Sub
    End Class

    Public Delegate Sub RadAjaxControlAjaxRequestEventHandler(sender As Object, e As AjaxRequestEventArgs)

    Public Class RadAjaxControl
        Inherits Control
        Implements IAttributeAccessor
        Private ReadOnly _attrs As New Hashtable
        Public ReadOnly Property ClientEvents As New AjaxClientEvents

        Public Function GetAttribute(key As String) As String Implements IAttributeAccessor.GetAttribute
            Return _attrs(key)
        End Function

        Public Sub SetAttribute(key As String, value As String) Implements IAttributeAccessor.SetAttribute
            _attrs(key) = value
        End Sub
    End Class

    Public Class RadAjaxManager
        Inherits RadAjaxControl
        Implements IPostBackEventHandler
        ''' <summary>
        ''' Nothing in this stub reads AjaxSettings, so the listed controls are never refreshed.
        ''' Telerik's manager uses these settings to choose which controls an ajax request updates.
        ''' </summary>
        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection
        Public Event AjaxRequest As RadAjaxControlAjaxRequestEventHandler

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            RaiseEvent AjaxRequest(Me, New AjaxRequestEventArgs(eventArgument))
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Shim.Register(Page)
        End Sub

        Protected Overrides Sub Render(w As HtmlTextWriter)
            w.Write("<span id=""" & ClientID & """ data-rad=""am"" data-uid=""" & Attr(UniqueID) & """ style=""display:none""></span>")
        End Sub
    End Class

    Public Class RadAjaxPanel
        Inherits WebControl
        Public Property RenderMode As UpdatePanelRenderMode

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return If(RenderMode = UpdatePanelRenderMode.Inline, HtmlTextWriterTag.Span, HtmlTextWriterTag.Div)
            End Get
        End Property
    End Class
End Namespace
