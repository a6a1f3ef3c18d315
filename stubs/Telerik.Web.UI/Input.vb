' Stands in for Telerik.Web.UI (which cannot be had here): the text box. Renders <input type="text">, keeps Text
' across postbacks, raises TextChanged, calls ClientEvents.OnValueChanged and posts back on change if AutoPostBack.

Namespace Telerik.Web.UI
    Public Class InputClientEvents
        Public Property OnValueChanged As String
    End Class

    Public Class RadInputControl
        Inherits WebControl
        Implements IPostBackDataHandler
        ''' <summary>
        ''' Skin is never read here, and the stub renders a bare input element, while the real
        ''' RadTextBox adds its skin class and wraps the input in extra markup.
        ''' </summary>
        Public Property Skin As String
        Public Property AutoPostBack As Boolean
        Public Property EmptyMessage As String
        Public ReadOnly Property ClientEvents As New InputClientEvents
        Public Event TextChanged As EventHandler

        Public Property Text As String
            Get
                Return If(CStr(ViewState("Text")), "")
            End Get
            Set(value As String)
                ViewState("Text") = value
            End Set
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Input
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Shim.Register(Page)
        End Sub

        Protected Overrides Sub AddAttributesToRender(w As HtmlTextWriter)
            w.AddAttribute("type", "text")
            w.AddAttribute("name", UniqueID)
            w.AddAttribute("value", Text)
            w.AddAttribute("data-rad", "tb")
            w.AddAttribute("data-old", Text)
            If AutoPostBack Then w.AddAttribute("data-apb", "1")
            If ClientEvents.OnValueChanged <> "" Then w.AddAttribute("data-changed", ClientEvents.OnValueChanged)
            If EmptyMessage <> "" Then w.AddAttribute("placeholder", EmptyMessage)
            w.AddAttribute("onchange", "__rad.tbChange(this)")
            MyBase.AddAttributesToRender(w)
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(postDataKey)
            If posted Is Nothing OrElse posted = Text Then Return False
            Text = posted
            Return True
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent TextChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RadTextBox
        Inherits RadInputControl
    End Class
End Namespace
