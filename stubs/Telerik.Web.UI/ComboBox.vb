' Stands in for Telerik.Web.UI (which cannot be had here): the combo box. Renders a <select> whose options post
' the item Value; raises SelectedIndexChanged when the posted value differs from the kept selection.

Namespace Telerik.Web.UI
    Public Class RadComboBoxItem
        Inherits ControlItem
        Public Property ImageUrl As String
        Public Property IsSeparator As Boolean
    End Class

    Public Class RadComboBoxItemCollection
        Inherits ObjectModel.Collection(Of RadComboBoxItem)

        Public Function FindItemByValue(value As String) As RadComboBoxItem
            Return Me.FirstOrDefault(Function(i) i.Value = value)
        End Function
    End Class

    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Text As String
        Public ReadOnly Property Value As String
        Public ReadOnly Property OldText As String
        Public ReadOnly Property OldValue As String
        Public Sub New(text As String, value As String, oldText As String, oldValue As String)
            Me.Text = text
            Me.Value = value
            Me.OldText = oldText
            Me.OldValue = oldValue
        End Sub
    End Class

    Public Delegate Sub RadComboBoxSelectedIndexChangedEventHandler(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs)

    Public Class RadComboBox
        Inherits RadDataBoundControl
        Implements IPostBackDataHandler
        Private _old As RadComboBoxItem
        Public Property OnClientSelectedIndexChanging As String
        Public Property AutoPostBack As Boolean
        ''' <summary>
        ''' This stub stores the flag but never uses it, because the browser places a select's list
        ''' itself. Telerik's combo box uses the flag to open its dropdown the other way near a
        ''' screen edge.
        ''' </summary>
        Public Property EnableScreenBoundaryDetection As Boolean
        Public ReadOnly Property Items As New RadComboBoxItemCollection
        Public Event SelectedIndexChanged As RadComboBoxSelectedIndexChangedEventHandler

        ' The first item is selected until something else is (kept in ViewState).
        Public Property SelectedIndex As Integer
            Get
                Dim i = CInt(If(ViewState("SelectedIndex"), 0))
                Return If(i < Items.Count, i, Items.Count - 1)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Public ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Return If(SelectedIndex >= 0, Items(SelectedIndex), Nothing)
            End Get
        End Property

        Public Property SelectedValue As String
            Get
                Return If(SelectedItem?.Value, "")
            End Get
            Set(value As String)
                SelectedIndex = Items.IndexOf(Items.FindItemByValue(value))
            End Set
        End Property

        Public ReadOnly Property Text As String
            Get
                Return If(SelectedItem?.Text, "")
            End Get
        End Property

        Public Sub ClearSelection()
            SelectedIndex = 0
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Select
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Shim.Register(Page)
        End Sub

        Protected Overrides Sub AddAttributesToRender(w As HtmlTextWriter)
            w.AddAttribute("name", UniqueID)
            w.AddAttribute("data-rad", "cb")
            w.AddAttribute("data-last", SelectedIndex.ToString())
            If AutoPostBack Then w.AddAttribute("data-apb", "1")
            If OnClientSelectedIndexChanging <> "" Then w.AddAttribute("data-changing", OnClientSelectedIndexChanging)
            w.AddAttribute("onchange", "__rad.cbChange(this)")
            MyBase.AddAttributesToRender(w)
        End Sub

        Protected Overrides Sub RenderContents(w As HtmlTextWriter)
            For i = 0 To Items.Count - 1
                Dim it = Items(i)
                Dim style = If(it.Font.Italic, "font-style:italic;", "") & it.Attributes("style")
                ' ImageUrl is never written here, so item icons do not appear in this stub, unlike
                ' Telerik, which draws each item's image beside its text.
                w.Write("<option value=""" & Attr(it.Value) & """" & If(i = SelectedIndex, " selected=""selected""", "") &
                        If(it.IsSeparator OrElse Not it.Enabled, " disabled=""disabled""", "") &
                        If(it.CssClass <> "", " class=""" & Attr(it.CssClass) & """", "") &
                        If(style <> "", " style=""" & Attr(style) & """", "") & ">" & HttpUtility.HtmlEncode(it.Text) & "</option>")
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(postDataKey)
            If posted Is Nothing OrElse posted = SelectedValue Then Return False
            Dim i = Items.IndexOf(Items.FirstOrDefault(Function(x) x.Value = posted AndAlso Not x.IsSeparator))
            If i < 0 Then Return False
            _old = SelectedItem
            SelectedIndex = i
            Return True
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs(Text, SelectedValue, If(_old?.Text, ""), If(_old?.Value, "")))
        End Sub
    End Class
End Namespace
