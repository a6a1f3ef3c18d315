Partial Public Class passwords_Shared_viewpasswords
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ' Mono's Control has no ValidateRequestMode; the generated page sets it.
    Public Property ValidateRequestMode As ValidateRequestMode

    Private Shared ReadOnly PermissionNames As New Dictionary(Of String, String) From {{"V", "View"}, {"M", "Modify"}, {"A", "Administrator"}}
    Private Shared ReadOnly StrengthNames As String() = {"Very Weak", "Weak", "Medium", "Strong", "Very Strong"}
    Private Shared ReadOnly ColumnSettings As String() = {"UserName", "Description", "AccountType", "URL", "Password", "PasswordStrength", "ExpiryDate", "Notes"}

    Protected PasswordListID As Integer
    Protected Permission As String
    Protected PasswordListRow As DataRow

    Protected ReadOnly Property UserID As String
        Get
            Return CStr(Session("UserID"))
        End Get
    End Property

#Region "Opening the list"

    Private Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim lists As DataTable = Nothing
        If Integer.TryParse(Request.QueryString("PasswordListID"), PasswordListID) Then
            lists = Database.Query("SELECT l.*, p.Permission, f.FavoritePasswordListID FROM PasswordLists l " &
                "JOIN PasswordListPermissions p ON p.PasswordListID = l.PasswordListID AND p.UserID = @p1 " &
                "LEFT JOIN FavoritePasswordLists f ON f.PasswordListID = l.PasswordListID AND f.UserID = @p1 " &
                "WHERE l.PasswordListID = @p0", PasswordListID, UserID)
        End If
        If lists Is Nothing OrElse lists.Rows.Count = 0 Then
            Response.Write("The Password List does not exist, or you do not have access to it.")
            Response.End()
        End If
        PasswordListRow = lists.Rows(0)
        Permission = CStr(PasswordListRow("Permission"))
        Session("PasswordList") = PasswordListRow("PasswordList")
        Session("PasswordListID") = PasswordListID

        If Not IsPostBack Then
            ShowHeader()
            LoadColumnSettings()
            Dim user As DataRow = Database.Query("SELECT * FROM Users WHERE UserID = @p0", UserID).Rows(0)
            RadGrid1.PageSize = CInt(user("RadGrid1PageSize"))
            RadGrid2.PageSize = CInt(user("RadGrid2PageSize"))
            If user("RadGrid1SortExpression").ToString() <> "" Then RadGrid1.MasterTableView.SortExpressions.AddSortExpression(user("RadGrid1SortExpression").ToString())
            If user("RadGrid2SortExpression").ToString() <> "" Then RadGrid2.MasterTableView.SortExpressions.AddSortExpression(user("RadGrid2SortExpression").ToString())
        End If
        ApplyColumnSettings()
        ModifyActions.Visible = Permission <> "V"
        ModifyActions2.Visible = Permission <> "V"
        ListAdminActions.Visible = Permission = "A"
        ListAdminActions2.Visible = Permission = "A"
    End Sub

    Private Sub ShowHeader()
        Dim description As String = PasswordListRow("Description").ToString()
        PasswordListImage.ImageUrl = "~/images/LookupImages/" & PasswordListRow("ImageFileName").ToString()
        DescriptionLabel.Text = Server.HtmlEncode(If(description.Length > 80, description.Substring(0, 80) & "...", description))
        MoreDescriptionImage.Visible = description.Length > 80
        MoreDescriptionImage.ToolTip = description
        SiteLocationLabel.Text = Server.HtmlEncode(PasswordListRow("SiteLocation").ToString())
        If CBool(PasswordListRow("PrivatePasswordList")) Then
            SharedPrivateImage.ImageUrl = "~/images/black-user-accounts-16.png"
            SharedPrivateLabel.Text = "Private"
        Else
            SharedPrivateImage.ImageUrl = "~/images/black-building-16.png"
            SharedPrivateLabel.Text = "Shared"
        End If
        PermissionsLabel.Text = PermissionNames(Permission)
        FavoritePasswordList.Checked = Not IsDBNull(PasswordListRow("FavoritePasswordListID"))
        PasswordStrengthButton.OnClientClick = System.Text.RegularExpressions.Regex.Replace(PasswordStrengthButton.OnClientClick, "PasswordStrengthPolicyID=\d*", "PasswordStrengthPolicyID=" & PasswordListRow("PasswordStrengthPolicyID").ToString())
        PasswordListIDLabel.Text = PasswordListID.ToString()
        APIKey.Text = Server.HtmlEncode(PasswordListRow("APIKey").ToString())
    End Sub

    ' The list's column settings go into the hidden check boxes and text boxes, which keep them across postbacks.
    Private Sub LoadColumnSettings()
        For Each name In ColumnSettings
            CType(FindControl(name & "_Visible"), CheckBox).Checked = CBool(PasswordListRow(name & "_Visible"))
        Next
        For n As Integer = 1 To 10
            CType(FindControl("GenericField" & n & "_Visible"), CheckBox).Checked = CBool(PasswordListRow("GenericField" & n & "_Visible"))
            CType(FindControl("GenericField" & n & "_Label"), TextBox).Text = PasswordListRow("GenericField" & n & "_Label").ToString()
            CType(FindControl("GenericField" & n & "FieldType"), TextBox).Text = PasswordListRow("GenericField" & n & "FieldType").ToString()
        Next
    End Sub

    ' Of the five columns of each generic field, the one its type calls for shows, with the field's label.
    Private Sub ApplyColumnSettings()
        Dim view As Telerik.Web.UI.GridTableView = RadGrid1.MasterTableView
        For Each name In ColumnSettings
            Dim column As Telerik.Web.UI.GridColumn = view.GetColumn(name)
            If column IsNot Nothing Then column.Visible = CType(FindControl(name & "_Visible"), CheckBox).Checked
        Next
        For n As Integer = 1 To 10
            Dim shown As Boolean = CType(FindControl("GenericField" & n & "_Visible"), CheckBox).Checked
            Dim fieldType As String = CType(FindControl("GenericField" & n & "FieldType"), TextBox).Text
            For Each fieldVariant In {"Text", "Password", "URL1", "URL2", "Date"}
                Dim column As Telerik.Web.UI.GridColumn = view.GetColumn("GenericField" & n & If(fieldVariant = "Text", "", fieldVariant))
                column.Visible = shown AndAlso fieldType = fieldVariant
                column.HeaderText = Server.HtmlEncode(CType(FindControl("GenericField" & n & "_Label"), TextBox).Text)
            Next
        Next
    End Sub

    ' The delete check boxes and "Bulk Delete Selected Passwords" show while the administrator has them toggled on.
    Private Sub Page_PreRender(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PreRender
        Dim deleteCheckboxes As Boolean = CBool(If(ViewState("DeleteCheckboxes"), False))
        RadGrid1.MasterTableView.GetColumn("ClientSelectColumn").Display = deleteCheckboxes
        ListAdminActionsComboBox.Items.FindItemByValue("BulkDelete").Enabled = deleteCheckboxes
        ListAdminActionsComboBox2.Items.FindItemByValue("BulkDelete").Enabled = deleteCheckboxes
    End Sub

#End Region

#Region "Grid data"

    Private Sub RadGrid1_NeedDataSource(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        Dim search As String = RadComboBox1.Text.Trim()
        Dim rows As DataTable = Database.Query("SELECT * FROM PasswordRows WHERE ForUserID = @p0 AND PasswordListID = @p1 AND (@p2 = '' OR " &
            "Title || ' ' || DomainOrHost || ' ' || UserName || ' ' || Description || ' ' || URL || ' ' || Notes || ' ' || IFNULL(AccountType, '') || ' ' || " &
            "IFNULL(GenericField1, '') || ' ' || IFNULL(GenericField2, '') || ' ' || IFNULL(GenericField3, '') || ' ' || IFNULL(GenericField4, '') || ' ' || " &
            "IFNULL(GenericField5, '') || ' ' || IFNULL(GenericField6, '') || ' ' || IFNULL(GenericField7, '') || ' ' || IFNULL(GenericField8, '') || ' ' || " &
            "IFNULL(GenericField9, '') || ' ' || IFNULL(GenericField10, '') LIKE '%' || @p2 || '%')", UserID, PasswordListID, search)
        For Each name In {"ResetImage", "ResetTooltip", "HeartbeatImage", "HeartbeatTooltip"}
            rows.Columns.Add(name, GetType(String))
        Next
        rows.Columns("PasswordStrength").ReadOnly = False
        For Each row As DataRow In rows.Rows
            row("PasswordStrength") = Strength(row("Password").ToString())
            row("ResetImage") = StatusImage(row("ResetStatus").ToString())
            row("ResetTooltip") = Server.HtmlEncode(row("ResetMessage").ToString())
            row("HeartbeatImage") = StatusImage(row("HeartbeatStatus").ToString())
            row("HeartbeatTooltip") = Server.HtmlEncode(row("HeartbeatMessage").ToString())
        Next
        ShowCharts(rows)
        For Each row As DataRow In rows.Select()
            If StrengthFilter <> "" AndAlso StrengthText(CInt(row("PasswordStrength"))) <> StrengthFilter Then row.Delete()
        Next
        rows.AcceptChanges()
        RadGrid1.DataSource = rows
        ClearFilterButton2.Style("display") = If(search = "" AndAlso StrengthFilter = "", "none", "inline")
    End Sub

    ' The strength category that a click on the strength chart narrows the passwords to.
    Protected Property StrengthFilter As String
        Get
            Return CStr(If(ViewState("StrengthFilter"), ""))
        End Get
        Set(ByVal value As String)
            ViewState("StrengthFilter") = value
        End Set
    End Property

    Private Shared Function StatusImage(ByVal status As String) As String
        Return If(status = "Success", "/images/yes.png", If(status = "Failed", "/images/no.png", "~/images/spacer.gif"))
    End Function

    ' The row states that the templates hold: check-out, pending reset, unmanaged host, notes and linked passwords.
    Private Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridItemEventArgs) Handles RadGrid1.ItemDataBound
        Dim row As DataRowView = TryCast(e.Item.DataItem, DataRowView)
        If row Is Nothing Then Return
        Dim item As Control = e.Item
        Dim checkedOutBy As String = row("CheckOutUserID").ToString()
        item.FindControl("PasswordCheckedOut").Visible = checkedOutBy <> ""
        CType(item.FindControl("CheckedOutToolTip"), Telerik.Web.UI.RadToolTip).Text = Server.HtmlEncode("Checked out by " & row("CheckOutUserName").ToString() & If(IsDBNull(row("CheckInAt")), "", " until " & row("CheckInAt").ToString()))
        item.FindControl("PasswordRequiresCheckOut").Visible = CBool(row("RequiresCheckOut")) AndAlso checkedOutBy = ""
        For Each name In {"ProvideAccessReasonFalseDiv", "ProvideAccessReasonTrueDiv", "PasswordHidden"}
            If IsLocked(row) Then item.FindControl(name).Visible = False
        Next
        item.FindControl("NoPendingReset").Visible = IsDBNull(row("QueuedAt"))
        item.FindControl("PendingReset").Visible = Not IsDBNull(row("QueuedAt"))
        CType(item.FindControl("PendingResetToolTip"), Telerik.Web.UI.RadToolTip).Text = "Queued for a password reset at " & row("QueuedAt").ToString()
        item.FindControl("UnmanagedHostDiv").Visible = CBool(row("Unmanaged"))
        item.FindControl("PasswordResetEnabledDiv").Visible = Not CBool(row("Unmanaged"))
        CType(item.FindControl("RadToolTip1"), Telerik.Web.UI.RadToolTip).Text = Server.HtmlEncode(row("Notes").ToString()).Replace(vbLf, "<br />")
        Dim menu As Telerik.Web.UI.RadMenu = CType(item.FindControl("RadMenu1"), Telerik.Web.UI.RadMenu)
        For Each menuItem As Telerik.Web.UI.RadMenuItem In menu.Items(0).Items
            If menuItem.Text.Contains("Linked") OrElse menuItem.Text.StartsWith("Unlink") Then menuItem.Visible = Not IsDBNull(row("LinkID"))
        Next
    End Sub

    ' A password checked out by another user, or one that must be checked out first, is not shown.
    Protected Function IsLocked(ByVal row As Object) As Boolean
        Dim checkedOutBy As String = row("CheckOutUserID").ToString()
        Return checkedOutBy <> "" AndAlso checkedOutBy <> UserID OrElse CBool(row("RequiresCheckOut")) AndAlso checkedOutBy = ""
    End Function

    ' Recent Activity: the list's audit records of the past 30 days, at most 500, newest first.
    Private Sub RadGrid2_NeedDataSource(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid2.NeedDataSource
        Dim filter As String = PasswordAuditingFilter.Text
        Dim filterUser As String = If(filter.StartsWith("User:"), filter.Substring(5), "")
        RadGrid2.DataSource = Database.Query("SELECT AuditDate, Activity, Description, PasswordID, PasswordListID FROM Auditing " &
            "WHERE PasswordListID = @p0 AND AuditDate >= @p1 AND (@p2 = '' OR PasswordID = @p2) AND (@p3 = '' OR UserID = @p3) " &
            "ORDER BY AuditDate DESC LIMIT 500", PasswordListID, Date.Now.AddDays(-30), If(filterUser = "", filter, ""), filterUser)
        ClearFilterButton.Style("display") = If(filter = "", "none", "inline")
    End Sub

    ' The charts' data: the list's strength summary and its most active users of the past 30 days.
    Private Sub ShowCharts(ByVal rows As DataTable)
        Dim strength = From name In StrengthNames Select New With {.category = name, .value = rows.Select().Count(Function(r) StrengthNames(StrengthLevel(CInt(r("PasswordStrength")))) = name)}
        Dim users = From r As DataRow In Database.Query("SELECT a.UserID, IFNULL(u.DisplayName, a.UserID) AS UserName, COUNT(*) AS Total FROM Auditing a " &
            "LEFT JOIN Users u ON u.UserID = a.UserID WHERE a.PasswordListID = @p0 AND a.AuditDate >= @p1 GROUP BY a.UserID ORDER BY Total DESC LIMIT 5",
            PasswordListID, Date.Now.AddDays(-30)).Rows Select New With {.UserID = r("UserID").ToString(), .UserName = r("UserName").ToString(), .value = CInt(r("Total"))}
        graphStyle.Text = New System.Web.Script.Serialization.JavaScriptSerializer().Serialize(New With {strength, users})
    End Sub

#End Region

#Region "Strength and masking rules"

    ' A password's strength, 0 to 100: three points a character up to 20 characters, ten for each class of
    ' character used (lower case, upper case, digits, symbols).
    Public Shared Function Strength(ByVal value As String) As Integer
        Dim classes As Integer = {"[a-z]", "[A-Z]", "[0-9]", "[^a-zA-Z0-9]"}.Count(Function(c) System.Text.RegularExpressions.Regex.IsMatch(value, c))
        Return Math.Min(value.Length, 20) * 3 + classes * 10
    End Function

    Public Shared Function StrengthLevel(ByVal score As Integer) As Integer
        Return Math.Min(score \ 20, 4)
    End Function

    Public Shared Function StrengthText(ByVal score As Integer) As String
        Return StrengthNames(StrengthLevel(score))
    End Function

    ' The placeholder shown instead of a password: always the same length, so it tells nothing of the value.
    Protected Function MaskPassword(ByVal value As String) As String
        Return If(value = "", "", "********")
    End Function

    Protected Function GetPasswordStrengthText2(ByVal value As String) As String
        Return StrengthText(Strength(value))
    End Function

    Protected Function GetPasswordStrengthImage(ByVal strength As String) As String
        Return "~/images/PasswordStrength/strength-" & StrengthLevel(CInt(strength)) & ".png"
    End Function

#End Region

#Region "Audit and screens of the larger program"

    Protected Sub AddAudit(ByVal activity As String, ByVal description As String, Optional ByVal passwordID As Object = Nothing)
        Database.Execute("INSERT INTO Auditing (AuditDate, UserID, PasswordID, PasswordListID, Activity, Description) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
            Date.Now, UserID, passwordID, PasswordListID, activity, description)
    End Sub

    ' Opens a screen of the larger program (not part of this project) in the page's popup window.
    Protected Sub OpenScreen(ByVal url As String)
        ClientScript.RegisterStartupScript(Me.GetType(), "OpenScreen", "OpenAddEditPasswordWindow('" & HttpUtility.JavaScriptStringEncode(url) & "', 900, 650);", True)
    End Sub

#End Region

#Region "Search, filters, layout and list actions"

    Private Sub Search(ByVal sender As Object, ByVal e As EventArgs) Handles RadComboBox1.TextChanged, SearchButton.Click
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()
    End Sub

    Private Sub EraseButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EraseButton.Click, ClearFilterButton2.Click
        RadComboBox1.Text = ""
        StrengthFilter = ""
        RadGrid1.Rebind()
    End Sub

    Private Sub ClearFilterButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearFilterButton.Click
        PasswordAuditingFilter.Text = ""
        RadGrid2.Rebind()
    End Sub

    Private Sub RefreshAuditingButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RefreshAuditingButton.Click
        RadGrid2.Rebind()
    End Sub

    Private Sub GridActions_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged, GridActionsComboBox2.SelectedIndexChanged, GridActionsComboBox3.SelectedIndexChanged
        Dim grid As Telerik.Web.UI.RadGrid = If(sender Is GridActionsComboBox3, RadGrid2, RadGrid1)
        Dim name As String = If(grid Is RadGrid2, "RadGrid2", "RadGrid1")
        If e.Value = "Save" Then
            Database.Execute("UPDATE Users SET " & name & "PageSize = @p1, " & name & "SortExpression = @p2 WHERE UserID = @p0",
                UserID, grid.PageSize, grid.MasterTableView.SortExpressions.ToString())
        ElseIf e.Value <> "" Then
            grid.PageSize = CInt(e.Value)
            grid.CurrentPageIndex = 0
            grid.Rebind()
        End If
        CType(sender, Telerik.Web.UI.RadComboBox).ClearSelection()
    End Sub

    Private Sub FavoritePasswordList_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FavoritePasswordList.CheckedChanged
        If FavoritePasswordList.Checked Then
            Database.Execute("INSERT OR IGNORE INTO FavoritePasswordLists (UserID, PasswordListID) VALUES (@p0, @p1)", UserID, PasswordListID)
        Else
            Database.Execute("DELETE FROM FavoritePasswordLists WHERE UserID = @p0 AND PasswordListID = @p1", UserID, PasswordListID)
        End If
    End Sub

    Private Sub AddButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddButton.Click, AddButton2.Click
        If Permission <> "V" Then OpenScreen("/passwords/shared/addpassword.aspx?PasswordListID=" & PasswordListID)
    End Sub

    Private Sub DocumentsButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DocumentsButton.Click, DocumentsButton2.Click
        OpenScreen("/documents/viewdocuments.aspx?PasswordListID=" & PasswordListID)
    End Sub

    Private Sub ListAdminActions_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles ListAdminActionsComboBox.SelectedIndexChanged, ListAdminActionsComboBox2.SelectedIndexChanged
        CType(sender, Telerik.Web.UI.RadComboBox).ClearSelection()
        If Permission <> "A" Then Return
        Dim query As String = "?PasswordListID=" & PasswordListID
        Select Case e.Value
            Case "DeleteCheckboxes"
                ViewState("DeleteCheckboxes") = Not CBool(If(ViewState("DeleteCheckboxes"), False))
            Case "BulkDelete"
                Dim ids As List(Of Object) = RadGrid1.SelectedItems.Select(Function(i) i.GetDataKeyValue("PasswordID")).ToList()
                If ids.Count = 0 Then
                    ClientScript.RegisterStartupScript(Me.GetType(), "NothingSelected", "displayPopupMessage('No passwords were selected.');", True)
                    Return
                End If
                For Each deletedID In ids
                    Database.Execute("DELETE FROM Passwords WHERE PasswordID = @p0 AND PasswordListID = @p1", deletedID, PasswordListID)
                Next
                AddAudit("Bulk Delete", ids.Count & " password(s) deleted from the list: " & String.Join(", ", ids))
                RadGrid1.Rebind()
                RadGrid2.Rebind()
            Case "WebAPI"
                APIInformation.Visible = Not APIInformation.Visible
            Case "Delete"
                AddAudit("Password List Deleted", "The Password List '" & PasswordListRow("PasswordList").ToString() & "' was deleted.")
                Database.Execute("DELETE FROM PasswordLists WHERE PasswordListID = @p0", PasswordListID)
                Response.Redirect("/passwords/shared/viewpasswords.aspx" & query)
            Case "ConvertShared"
                Database.Execute("UPDATE PasswordLists SET PrivatePasswordList = 0 WHERE PasswordListID = @p0", PasswordListID)
                AddAudit("Password List Converted", "The Password List '" & PasswordListRow("PasswordList").ToString() & "' was converted to a Shared Password List.")
                PasswordListRow("PrivatePasswordList") = False
                ShowHeader()
            Case "Template"
                OpenScreen("/passwordlists/addtemplate.aspx" & query)
            Case "Edit"
                OpenScreen("/passwordlists/editpasswordlist.aspx" & query)
            Case "Import"
                OpenScreen("/passwords/import/importpasswords.aspx" & query)
            Case "Permissions"
                OpenScreen("/passwordlists/permissions.aspx" & query)
            Case "RecycleBin"
                OpenScreen("/passwords/recyclebin.aspx" & query)
            Case "BulkPermissions"
                OpenScreen("/passwords/bulkpermissions.aspx" & query)
            Case "BulkUpdate"
                OpenScreen("/passwords/bulkupdate.aspx" & query)
            Case "BulkUpdateReset"
                OpenScreen("/passwords/bulkupdatereset.aspx" & query)
        End Select
    End Sub

#End Region

End Class
