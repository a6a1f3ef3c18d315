' Builds the controls of one grid's identifier and title columns: a hidden template column that
' prints each row's PasswordID, a hidden client-side select column, and the pieces of a title
' cell. The title cell holds an edit link plus notes, favorite, documents and linked-password
' icons inside a right-floated div, separated by whitespace literals. Each factory returns a fresh
' control. Controls that depend on the row attach a DataBinding handler, and that handler reads
' fields from the row's data item only when the grid row binds. The ID column builds its cell
' through a template callback once per item, while the title-cell factories each return a single
' control for their caller to add in order.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Creates the literal for one ID cell with one static slot and one data-bound slot. Static
    ''' slot 0 holds the whitespace and data-bound slot 0 receives the ID, which renders after it.
    ''' </summary>
    Private Function __BuildControl__control233() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                            ")
        ' The text can't be set here because no data item exists yet; the handler fills it when
        ' the row binds.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control233
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63058, 69, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Eval resolves "PasswordID" against the data item currently being bound, and Convert.ToString
    ''' formats it with the current culture, so 1234 becomes "1234". A DBNull or Nothing value gives
    ''' empty text.
    ''' </summary>
    Public Sub __DataBind__control233(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' BindingContainer must be a Telerik GridItem, so this literal can only be bound inside a
        ' grid row; anywhere else the cast throws.
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(Eval("PasswordID"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' This is the ItemTemplate callback, which runs once per grid item with that item's cell as
    ''' Container. Each call builds a new literal and adds it through IParserAccessor, so every row
    ''' owns its own data-bound control.
    ''' </summary>
    Private Sub __BuildControl__control232(ByVal Container As Control)

        Dim child As System.Web.UI.DataBoundLiteralControl = __BuildControl__control233()

        Dim parser As IParserAccessor = Container

        parser.AddParsedSubObject(child)

    End Sub

    ''' <summary>
    ''' Receives the column's ItemStyle after the colors and alignment are set and changes nothing,
    ''' so those settings stay as they are.
    ''' </summary>
    Private Sub __BuildControl__control234(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

    ''' <summary>
    ''' Builds the PasswordID column. DataField, UniqueName and SortExpression all use the same
    ''' field name, so data, lookup and sorting refer to one key. DataType marks the values as
    ''' Integer.
    ''' </summary>
    Private Function __BuildControl__control231() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        ' Wraps the callback above as a bindable template, so the cell contents are built per item
        ' rather than once for the column.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control232), Nothing)

        __ctrl.DataField = "PasswordID"
        __ctrl.UniqueName = "PasswordID"
        __ctrl.SortExpression = "PasswordID"
        __ctrl.HeaderText = "PasswordID"
        __ctrl.DataType = GetType(Integer)
        __ctrl.HeaderStyle.Width = System.Web.UI.WebControls.Unit.Pixel(60)
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        ' FromArgb with three arguments is red 255, green 51, blue 51 at full opacity, and it is
        ' applied to both the header and the cells.
        __ctrl.HeaderStyle.ForeColor = System.Drawing.Color.FromArgb(255, 51, 51)
        __ctrl.ItemStyle.ForeColor = System.Drawing.Color.FromArgb(255, 51, 51)
        ' The column is configured in full but not shown; its values are still bound for each row.
        __ctrl.Visible = False
        __BuildControl__control234(__ctrl.ItemStyle)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the row-selection checkbox column. Unlike Visible = False on the ID column, Display =
    ''' False still renders the column and hides it with styling, so it keeps working on the client.
    ''' </summary>
    Private Function __BuildControl__control235() As Telerik.Web.UI.GridClientSelectColumn

        Dim __ctrl As New Telerik.Web.UI.GridClientSelectColumn
        __ctrl.UniqueName = "ClientSelectColumn"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.HeaderStyle.Width = System.Web.UI.WebControls.Unit.Pixel(30)
        __ctrl.ItemStyle.Width = System.Web.UI.WebControls.Unit.Pixel(30)
        ' Header and item widths are both fixed at 30 pixels, so hidden or not the column keeps a
        ' consistent size.
        __ctrl.Display = False

        Return __ctrl

    End Function

    Private Function __BuildControl__control238() As System.Web.UI.LiteralControl

        ' Whitespace-only literal that keeps the markup layout between the ID column and the title
        ' cell; it has no binding.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63862, 42, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the literal that becomes the link's text. As with the ID literal, slot 0 is filled
    ''' only on DataBinding.
    ''' </summary>
    Private Function __BuildControl__control240() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control240
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64095, 43, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' HtmlEncode runs before display, so a title such as "&lt;b&gt;x" shows literally as
    ''' "&amp;lt;b&amp;gt;x" instead of becoming markup. Empty or null titles give empty link text.
    ''' </summary>
    Public Sub __DataBind__control240(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("Title")), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Builds the title link. Its CommandName "EditPassword" bubbles from the row to the grid's
    ''' command handling, together with the CommandArgument set at bind time.
    ''' </summary>
    Private Function __BuildControl__control239() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButton1"
        __ctrl.CssClass = "GridHyperlink"
        __ctrl.CommandName = "EditPassword"

        ' The title literal is added as a parsed child, so its rendered text is the link's visible
        ' content; it binds along with the link.
        Dim __child As System.Web.UI.DataBoundLiteralControl = __BuildControl__control240()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__child)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control239
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63904, 251, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Packs two fields into CommandArgument separated by "¿". For example, PasswordID 42 and
    ''' Permissions "RW" give "42¿RW", and the receiving handler must split on "¿" in that order.
    ''' </summary>
    Public Sub __DataBinding__control239(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}", Eval("PasswordID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    Private Function __BuildControl__control241() As System.Web.UI.LiteralControl

        ' Opens a div floated right, so the icon controls that follow sit at the right edge of the
        ' title cell, across from the link.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                         <div style=""float: right;"">" & vbCrLf & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64155, 158, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Notes indicator image. Its ID "NotesImage" is the target that the tooltip below attaches to,
    ''' so the two IDs must stay in step.
    ''' </summary>
    Private Function __BuildControl__control242() As System.Web.UI.WebControls.Image

        Dim __ctrl As New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NotesImage"
        __ctrl.BorderWidth = System.Web.UI.WebControls.Unit.Pixel(0)
        __ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(14)
        __ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(14)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control242
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64313, 706, False})

        Return __ctrl

    End Function

    Public Sub __DataBinding__control242(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' DataBinder.Eval turns a DBNull Notes into "" through ToString, so null and empty notes
        ' both pick spacer.gif, and any other text picks the alert icon. The value is HtmlEncoded
        ' before the comparison, which leaves emptiness unchanged.
        target.ImageUrl = System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString) = "", "~/images/spacer.gif", "~/images/black-alert-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' The IIf yields the strings "false" or "true", which VB converts to Boolean. The icon is
        ' hidden when notes are empty or when the session value "Notes_Visible" equals "False";
        ' all three tests are evaluated, because Or does not short-circuit.
        target.Visible = IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Notes").ToString) = "" Or Session("Notes_Visible") = "False", "false", "true")
    End Sub

    Private Function __BuildControl__control243() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65019, 46, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Tooltip bound to NotesImage by ID and positioned below the icon's center. Sticky keeps it
    ''' open while the pointer moves onto it.
    ''' </summary>
    Private Function __BuildControl__control244() As Telerik.Web.UI.RadToolTip

        Dim __ctrl As New Telerik.Web.UI.RadToolTip
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadToolTip1"

        __ctrl.TargetControlID = "NotesImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        __ctrl.Sticky = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65065, 200, False})

        Return __ctrl

    End Function

    Private Function __BuildControl__control245() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65265, 48, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Favorite marker. Its title attribute gives a fixed hover text, and unlike the notes icon it
    ''' has no tooltip control.
    ''' </summary>
    Private Function __BuildControl__control246() As System.Web.UI.WebControls.Image

        Dim __ctrl As New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Favorite"
        __ctrl.BorderWidth = System.Web.UI.WebControls.Unit.Pixel(0)
        __ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(14)
        __ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(14)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Favorite Password")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control246
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65313, 469, False})

        Return __ctrl

    End Function

    Public Sub __DataBinding__control246(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' The icon is shown only when FavoritePasswordID is non-empty; a DBNull id becomes "" and
        ' selects spacer.gif.
        target.ImageUrl = System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "FavoritePasswordID").ToString = "", "~/images/spacer.gif", "~/images/black-favorite-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' Visibility follows the same empty test as the image URL, so a hidden favorite never
        ' shows the spacer.
        target.Visible = IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "FavoritePasswordID").ToString = "", "false", "true")
    End Sub

    Private Function __BuildControl__control247() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                                                        " & vbCrLf & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65782, 136, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Documents button. Clicking it raises the "ViewDocuments" command through the grid with the
    ''' argument set at bind time.
    ''' </summary>
    Private Function __BuildControl__control248() As System.Web.UI.WebControls.ImageButton

        Dim __ctrl As New System.Web.UI.WebControls.ImageButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DocumentButton"
        __ctrl.BorderWidth = System.Web.UI.WebControls.Unit.Pixel(0)
        __ctrl.CommandName = "ViewDocuments"
        __ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(14)
        __ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(14)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to view documents")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control248
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65918, 685, False})

        Return __ctrl

    End Function

    Public Sub __DataBinding__control248(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' Six fields are joined by "¿" in a fixed order. For example, 42, 7, "Mail", "Work",
        ' DBNull and "RW" give "42¿7¿Mail¿Work¿¿RW", because String.Format writes DBNull as empty,
        ' so positions stay stable. Title is not encoded here.
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        target.ImageUrl = System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "DocumentID").ToString = "", "~/images/spacer.gif", "~/images/black-copy-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' The button appears only for rows whose DocumentID is non-empty, which matches the choice
        ' of copy icon.
        target.Visible = IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "DocumentID").ToString = "", "false", "true")
    End Sub

    Private Function __BuildControl__control249() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66603, 48, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Linked-passwords button. It raises the "LinkedPasswords" command with the same six-field
    ''' argument as the documents button.
    ''' </summary>
    Private Function __BuildControl__control250() As System.Web.UI.WebControls.ImageButton

        Dim __ctrl As New System.Web.UI.WebControls.ImageButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkedPasswordButton"
        __ctrl.BorderWidth = System.Web.UI.WebControls.Unit.Pixel(0)
        __ctrl.CommandName = "LinkedPasswords"
        __ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(14)
        __ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(14)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to view Linked Passwords")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control250
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66651, 924, False})

        Return __ctrl

    End Function

    Public Sub __DataBinding__control250(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        target.ImageUrl = System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString = "", "~/images/spacer.gif", "~/images/black-link-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' Also renders a "hiddenValues" HTML attribute holding PasswordID, the HtmlEncoded Title,
        ' PasswordListID and LinkID joined by "¿". This is a different order from CommandArgument,
        ' so each reader must use its own positions.
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title")), Eval("PasswordListID"), Eval("LinkID")), System.Globalization.CultureInfo.CurrentCulture))
        ' The button shows only when LinkID is non-empty; DBNull becomes "" through ToString, so
        ' unlinked rows hide the button.
        target.Visible = IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString Is DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "LinkID").ToString = "", "false", "true")
    End Sub

    Private Function __BuildControl__control251() As System.Web.UI.LiteralControl

        ' Trailing whitespace literal after the last icon, part of the cell's markup layout.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67575, 48, True})

        Return __ctrl

    End Function

End Class
End Namespace
