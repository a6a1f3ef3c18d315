' Jobs of the page, done through the running page as a browser does them: opening a list, search, grid layout,
' favourite and the list administrator actions.
<Collection("page")>
Public Class PageTests

    <Fact>
    Public Sub OpeningAListServesThePageWithItsGridsAndExportButtons()
        Dim b As New Browser("ann")
        ' Open also stores the page in b.Html, which the assertions read.
        b.Open("?PasswordListID=1")
        Assert.Contains("<form", b.Html)
        Assert.Contains("id=""RadGrid1""", b.Html)
        Assert.Contains("id=""RadGrid2""", b.Html)
        ' All five export buttons must be in the markup, even though they are not shown on the
        ' page.
        For Each button In {"ExportButton", "ExportPasswordStrengthButton", "ExportHistoryButton", "ExportPermissionsButton", "EnumeratedPermissionsButton"}
            Assert.Contains("id=""" & button & """", b.Html)
        Next
    End Sub

    <Fact>
    Public Sub OpeningAListShowsItsHeaderPasswordsMaskedAndItsColumns()
        Dim b As New Browser("max")
        b.Open("?PasswordListID=1")
        Assert.Contains("Test Servers", b.Html)
        Assert.Contains("Servers used by the tests", b.Html)
        ' [^>]* lets other attributes stand between the id and the end of the tag, and the text
        ' must follow that tag directly.
        Assert.Matches("id=""PermissionsLabel""[^>]*>Modify<", b.Html)
        Assert.Matches("id=""SharedPrivateLabel""[^>]*>Shared<", b.Html)
        Assert.Contains("Mail Server", b.Html)
        Assert.Contains("Zeta Router", b.Html)
        ' "max" may see list 1, yet "Ann Key" must not appear, and no password appears in clear
        ' text: each shows as the eight-asterisk mask.
        Assert.DoesNotContain("Ann Key", b.Html)
        Assert.DoesNotContain("M@il-Pass-2024!", b.Html)
        Assert.Contains(">********<", b.Html)
        Assert.Contains("Enable Secret", b.Html)
        Assert.Contains("Console", b.Html)
        ' The Enable Secret and Console columns are shown, while "Field 3" is not.
        Assert.DoesNotContain("Field 3", b.Html)
        ' Recent Activity shows the recent change to Mail Server but not the older one to Web
        ' Server.
        Assert.Contains("Max updated Mail Server", b.Html)
        Assert.DoesNotContain("An old change of Web Server", b.Html)
        ' A Modify user does not get the list administrator actions box.
        Assert.DoesNotContain("id=""ListAdminActionsComboBox""", b.Html)
    End Sub

    ''' <summary>
    ''' A user without access, a list id that does not exist and an id that is not a number all get
    ''' the same plain text instead of the page.
    ''' </summary>
    <Theory>
    <InlineData("nob", "?PasswordListID=1")>
    <InlineData("ann", "?PasswordListID=99")>
    <InlineData("ann", "?PasswordListID=abc")>
    Public Sub AListTheUserMayNotSeeGivesAPlainMessage(ByVal user As String, ByVal query As String)
        Dim b As New Browser(user)
        Dim text As String = b.Open(query)
        Assert.StartsWith("The Password List does not exist, or you do not have access to it.", text)
        Assert.DoesNotContain("<form", text)
    End Sub

    <Fact>
    Public Sub HidePasswordsShowsTheHiddenPasswordCellInsteadOfTheMaskedButton()
        Dim b As New Browser("hid")
        b.Open("?PasswordListID=1")
        ' The closing quote in the pattern means only a name or id ending exactly in
        ' MaskedPasswordButton counts.
        Assert.Contains("PasswordHidden", b.Html)
        Assert.DoesNotContain("MaskedPasswordButton""", b.Html)
    End Sub

    <Fact>
    Public Sub StrengthTextFollowsLengthAndCharacterClassesAndTheMaskHidesTheLength()
        Dim b As New Browser("ann")
        b.Open("?PasswordListID=1")
        ' hiddenValues holds fields separated by "¿": the id, the title, an empty field, the mask
        ' and the strength text; the mask is always eight asterisks (escaped here as \*{8}), so
        ' the length of the password does not show.
        Assert.Matches("hiddenValues=""1¿Mail Server¿¿\*{8}¿Very Strong¿", b.Html)
        Assert.Matches("hiddenValues=""2¿Web Server¿¿\*{8}¿Weak¿", b.Html)
    End Sub

    <Fact>
    Public Sub SearchNarrowsThePasswordsAndEraseShowsAllAgain()
        Dim b As New Browser("ann")
        b.Open("?PasswordListID=1")
        ' A search is the combo posting back with its own text; "relay" keeps Mail Server, which
        ' is described as a mail relay, and drops Zeta Router.
        b.PostBack("RadComboBox1", "", Browser.Fields("RadComboBox1", "relay"))
        Assert.Contains(">Mail Server<", b.Html)
        Assert.DoesNotContain(">Zeta Router<", b.Html)
        ' The clear-filter button is shown inline only while a filter is active.
        Assert.Matches("id=""ClearFilterButton2""[^>]*display:inline", b.Html)
        ' An image button is clicked as a browser clicks one: no event target, just name.x and
        ' name.y with the coordinates.
        b.PostBack("", "", Browser.Fields("EraseButton.x", "3", "EraseButton.y", "3"))
        Assert.Contains(">Zeta Router<", b.Html)
        Assert.Matches("id=""ClearFilterButton2""[^>]*display:none", b.Html)
        ' Text and a click on the search button go in one post, which narrows the list to "zeta".
        b.PostBack("", "", Browser.Fields("RadComboBox1", "zeta", "SearchButton.x", "3", "SearchButton.y", "3"))
        Assert.DoesNotContain(">Mail Server<", b.Html)
        b.PostBack("ClearFilterButton2")
        Assert.Contains(">Mail Server<", b.Html)
    End Sub

    <Fact>
    Public Sub GridLayoutSetsThePageSizeAndSaveKeepsItForTheUser()
        Dim b As New Browser("ann")
        ' With the user's stored page size, list 3 takes two pages.
        b.Open("?PasswordListID=3")
        Assert.Contains("Page 1 of 2", b.Html)
        ' Page size 0 shows every row on one page, so "Many 12" appears and the pager text goes;
        ' the combo then falls back to its "Grid Layout Actions" prompt.
        b.PostBack("GridActionsComboBox2", "", Browser.Fields("GridActionsComboBox2", "0"))
        Assert.Contains("Many 12", b.Html)
        Assert.DoesNotContain("Page 1 of 2", b.Html)
        Assert.Matches("<option[^>]*selected[^>]*>Grid Layout Actions", b.Html)
        ' Save stores the size now in use, 0, in Users.RadGrid1PageSize, and reopening the list
        ' shows every row again.
        b.PostBack("GridActionsComboBox", "", Browser.Fields("GridActionsComboBox", "Save"))
        Assert.Equal("0", Host.Sql("SELECT RadGrid1PageSize FROM Users WHERE UserID = 'ann'"))
        b.Open("?PasswordListID=3")
        Assert.Contains("Many 12", b.Html)
        ' The size is set to 10 and saved through the second combo, which leaves 10 stored for
        ' "ann".
        b.PostBack("GridActionsComboBox2", "", Browser.Fields("GridActionsComboBox2", "10"))
        b.PostBack("GridActionsComboBox2", "", Browser.Fields("GridActionsComboBox2", "Save"))
        Assert.Equal("10", Host.Sql("SELECT RadGrid1PageSize FROM Users WHERE UserID = 'ann'"))
    End Sub

    <Fact>
    Public Sub FavoriteCheckBoxAddsAndRemovesTheListFromTheFavorites()
        Dim b As New Browser("val")
        b.Open("?PasswordListID=1")
        ' A checked box posts "on"; posting Nothing for it below removes the field, which is an
        ' unchecked box.
        b.PostBack("FavoritePasswordList", "", Browser.Fields("FavoritePasswordList", "on"))
        Assert.Equal("1", Host.Sql("SELECT COUNT(*) FROM FavoritePasswordLists WHERE UserID = 'val' AND PasswordListID = 1"))
        b.PostBack("FavoritePasswordList", "", Browser.Fields("FavoritePasswordList", Nothing))
        Assert.Equal("0", Host.Sql("SELECT COUNT(*) FROM FavoritePasswordLists WHERE UserID = 'val' AND PasswordListID = 1"))
    End Sub

    <Fact>
    Public Sub RefreshGridReloadsRecentActivity()
        Dim b As New Browser("val")
        b.Open("?PasswordListID=1")
        ' The row is added after the page has loaded, so only the refresh postback can show it.
        Host.Sql("INSERT INTO Auditing (UserID, PasswordListID, Activity, Description) VALUES ('max', 1, 'Refreshed', 'A change made meanwhile')")
        b.PostBack("RefreshAuditingButton")
        Assert.Contains("A change made meanwhile", b.Html)
    End Sub

    <Fact>
    Public Sub DeleteCheckboxesEnableBulkDeleteOfTheSelectedPasswords()
        Dim b As New Browser("ann")
        b.Open("?PasswordListID=3")
        ' Bulk delete stays disabled until the delete check boxes are switched on.
        Assert.Matches("<option[^>]*disabled[^>]*>Bulk Delete Selected Passwords", b.Html)
        b.PostBack("ListAdminActionsComboBox", "", Browser.Fields("ListAdminActionsComboBox", "DeleteCheckboxes"))
        Assert.Matches("<option value=""BulkDelete"">Bulk Delete Selected Passwords", b.Html)
        ' Finds the value of the RadGrid1$sel box whose row reaches "Many 02" before any other
        ' RadGrid1$sel appears, so the box belongs to that row and not to an earlier one.
        Dim index As String = Regex.Match(b.Html, "name=""RadGrid1\$sel"" value=""(\d+)""(?:(?!RadGrid1\$sel).)*?Many 02", RegexOptions.Singleline).Groups(1).Value
        ' Only that index is posted as selected, so exactly "Many 02" is deleted and 11 passwords
        ' remain in list 3.
        b.PostBack("ListAdminActionsComboBox2", "", Browser.Fields("ListAdminActionsComboBox2", "BulkDelete", "RadGrid1$sel", index))
        Assert.Equal("0", Host.Sql("SELECT COUNT(*) FROM Passwords WHERE Title = 'Many 02'"))
        Assert.Equal("11", Host.Sql("SELECT COUNT(*) FROM Passwords WHERE PasswordListID = 3"))
        Assert.Contains("Bulk Delete", b.Html)
    End Sub

    <Fact>
    Public Sub BulkDeleteWithNothingSelectedDeletesNothing()
        Dim b As New Browser("ann")
        b.Open("?PasswordListID=1")
        b.PostBack("ListAdminActionsComboBox", "", Browser.Fields("ListAdminActionsComboBox", "DeleteCheckboxes"))
        ' No RadGrid1$sel value is posted, so a message is shown and list 1 keeps its 3 passwords.
        b.PostBack("ListAdminActionsComboBox", "", Browser.Fields("ListAdminActionsComboBox", "BulkDelete"))
        Assert.Contains("displayPopupMessage('No passwords were selected.')", b.Html)
        Assert.Equal("3", Host.Sql("SELECT COUNT(*) FROM Passwords WHERE PasswordListID = 1"))
    End Sub

    <Fact>
    Public Sub WebApiIdsToggleShowsTheListIdAndKey()
        Dim b As New Browser("ann")
        b.Open("?PasswordListID=1")
        Assert.DoesNotContain("testkey1", b.Html)
        ' The same action toggles: the first post shows the list's Web API id and key, the second
        ' hides them again.
        b.PostBack("ListAdminActionsComboBox2", "", Browser.Fields("ListAdminActionsComboBox2", "WebAPI"))
        Assert.Contains("testkey1", b.Html)
        b.PostBack("ListAdminActionsComboBox2", "", Browser.Fields("ListAdminActionsComboBox2", "WebAPI"))
        Assert.DoesNotContain("testkey1", b.Html)
    End Sub

    <Fact>
    Public Sub AdministratorActionsAreRefusedToAViewer()
        Dim b As New Browser("val")
        b.Open("?PasswordListID=1")
        ' A viewer who posts the administrator action or the add button gets neither the key nor
        ' the add screen.
        b.PostBack("ListAdminActionsComboBox2", "", Browser.Fields("ListAdminActionsComboBox2", "WebAPI"))
        Assert.DoesNotContain("testkey1", b.Html)
        b.PostBack("AddButton2")
        Assert.DoesNotContain("addpassword.aspx", b.Html)
    End Sub

    <Fact>
    Public Sub ConvertAndDeleteChangeTheListInTheDatabase()
        Dim b As New Browser("ann")
        b.Open("?PasswordListID=2")
        Assert.Matches("id=""SharedPrivateLabel""[^>]*>Private<", b.Html)
        ' Converting private list 2 to shared changes the label, sets PrivatePasswordList to 0,
        ' and puts a script on the page with PasswordStrengthPolicyID=1.
        b.PostBack("ListAdminActionsComboBox2", "", Browser.Fields("ListAdminActionsComboBox2", "ConvertShared"))
        Assert.Matches("id=""SharedPrivateLabel""[^>]*>Shared<", b.Html)
        Assert.Contains("PasswordStrengthPolicyID=1&#39;", b.Html)
        Assert.Equal("0", Host.Sql("SELECT PrivatePasswordList FROM PasswordLists WHERE PasswordListID = 2"))
        b.Open("?PasswordListID=4")
        ' Deleting list 4 removes its row, while the audit record of the deletion remains under
        ' list id 4.
        b.PostBack("ListAdminActionsComboBox2", "", Browser.Fields("ListAdminActionsComboBox2", "Delete"))
        Assert.Equal("0", Host.Sql("SELECT COUNT(*) FROM PasswordLists WHERE PasswordListID = 4"))
        Assert.Equal("1", Host.Sql("SELECT COUNT(*) FROM Auditing WHERE PasswordListID = 4 AND Activity = 'Password List Deleted'"))
    End Sub

    <Fact>
    Public Sub ScreenActionsOpenTheirScreenWithTheListsId()
        Dim b As New Browser("ann")
        b.Open("?PasswordListID=1")
        ' Screen actions do not navigate; the page writes an OpenAddEditPasswordWindow call with
        ' the address of the screen.
        b.PostBack("ListAdminActionsComboBox", "", Browser.Fields("ListAdminActionsComboBox", "Edit"))
        Assert.Contains("OpenAddEditPasswordWindow('/passwordlists/editpasswordlist.aspx?PasswordListID=1'", b.Html)
    End Sub

    <Fact>
    Public Sub ToolbarOpensTheAddPasswordAndDocumentsScreens()
        Dim b As New Browser("max")
        b.Open("?PasswordListID=1")
        ' "max" holds Modify on list 1, so unlike a viewer he gets the add screen; the documents
        ' button opens its screen the same way.
        b.PostBack("AddButton2")
        Assert.Contains("OpenAddEditPasswordWindow('/passwords/shared/addpassword.aspx?PasswordListID=1'", b.Html)
        b.PostBack("DocumentsButton")
        Assert.Contains("OpenAddEditPasswordWindow('/documents/viewdocuments.aspx?PasswordListID=1'", b.Html)
    End Sub

End Class
