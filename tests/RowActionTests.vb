' Per-password actions through the running page (list 70 of TestData.sql): the row commands and the row menu, the
' screens they open, reveal and copy with their audit records, and the Recent Activity filters.
<Collection("page")>
Public Class RowActionTests

    ' The html of the grid row that shows this text.
    Private Shared Function RowHtml(ByVal b As Browser, ByVal grid As String, ByVal text As String) As String
        ' Splitting at each opening <tr class="rg gives pieces that each run from one row to the
        ' next; the first piece with an element id of this grid that holds the text wins, and the
        ' text must be written as the HTML has it.
        For Each row In Regex.Split(b.Html, "<tr class=""rg")
            If Regex.IsMatch(row, "id=""" & grid & "_i\d+_") AndAlso row.Contains(text) Then Return row
        Next
        Throw New Exception(text & " is not in " & grid)
    End Function

    ' The UniqueID prefix (e.g. "RadGrid1$i4") of the grid row that shows this text.
    Private Shared Function RowOf(ByVal b As Browser, ByVal grid As String, ByVal text As String) As String
        ' E.g. id="RadGrid1_i4_LinkButton1" gives "RadGrid1_i4", then "RadGrid1$i4"; every
        ' underscore becomes "$", so this works for grid names without one, such as RadGrid1 and
        ' RadGrid2.
        Return Regex.Match(RowHtml(b, grid, text), "id=""(" & grid & "_i\d+)_").Groups(1).Value.Replace("_", "$")
    End Function

    ' A click on a row's button: image buttons post their coordinates, link buttons their UniqueID.
    Private Shared Sub Click(ByVal b As Browser, ByVal grid As String, ByVal text As String, ByVal button As String)
        Dim id As String = RowOf(b, grid, text) & "$" & button
        ' An image input with exactly this name is clicked with id.x and id.y and no event target;
        ' any other button is posted as the event target.
        If b.Html.Contains("type=""image"" name=""" & id & """") Then b.PostBack("", "", Browser.Fields(id & ".x", "3", id & ".y", "3")) Else b.PostBack(id)
    End Sub

    ' A click on an item of the row's Actions menu, as that row shows it: the menu posts back the item's index path.
    Private Shared Sub ClickMenu(ByVal b As Browser, ByVal title As String, ByVal item As String)
        ' The item text is HTML-encoded, then escaped for the regex, and must directly follow the
        ' item's data-path link (with an optional icon); the path, e.g. "0:3", goes as the
        ' argument of a postback on the row's RadMenu1.
        Dim path As String = Regex.Match(RowHtml(b, "RadGrid1", title), "data-path=""(0:\d+)""[^>]*>(?:<img[^>]*>)?<span class=""rmText"">" & Regex.Escape(System.Web.HttpUtility.HtmlEncode(item)) & "<").Groups(1).Value
        b.PostBack(RowOf(b, "RadGrid1", title) & "$RadMenu1", path)
    End Sub

    Private Shared Function OpenedScreen(ByVal b As Browser) As String
        Return Regex.Unescape(Regex.Match(b.Html, "OpenAddEditPasswordWindow\('([^']*)', 900, 650\)").Groups(1).Value)
    End Function

    Private Shared Function Audits(ByVal activity As String, ByVal passwordID As Integer) As String
        ' The activity is put into the SQL as it stands, so it must not contain a single quote.
        Return Host.Sql("SELECT COUNT(*) FROM Auditing WHERE PasswordListID = 70 AND Activity = '" & activity & "' AND PasswordID = " & passwordID)
    End Function

    <Fact>
    Public Sub TheTitleOpensThePasswordsEditScreen()
        Dim b As New Browser("val")
        b.Open("?PasswordListID=70")
        ' Val may only view list 70, yet the title link still opens the edit screen, with both the
        ' password and the list id.
        Click(b, "RadGrid1", "Alpha Host", "LinkButton1")
        Assert.Equal("/passwords/shared/editpassword.aspx?PasswordID=701&PasswordListID=70", OpenedScreen(b))
    End Sub

    ' The Title in the six-field arguments holds the separator here: the LinkID is still read right.
    <Theory>
    <InlineData("LinkedPasswordButton", "/passwords/shared/linkedpasswords.aspx?PasswordID=705&PasswordListID=70&LinkID=7")>
    Public Sub RowButtonsOpenTheirScreenForThatPassword(ByVal button As String, ByVal screen As String)
        Dim b As New Browser("ann")
        b.Open("?PasswordListID=70")
        ' The title Fish¿Chips is written in the HTML as Fish&#191;Chips, which is the text
        ' RowHtml has to find.
        Click(b, "RadGrid1", "Fish&#191;Chips", button)
        Assert.Equal(screen, OpenedScreen(b))
    End Sub

    <Theory>
    <InlineData("View Linked Passwords", "/passwords/shared/linkedpasswords.aspx?PasswordID=705&PasswordListID=70&LinkID=7")>
    Public Sub MenuItemsOpenTheirScreenForThatPassword(ByVal item As String, ByVal screen As String)
        Dim b As New Browser("max")
        b.Open("?PasswordListID=70")
        ' The second click works on the page the first one returned, so menu clicks can follow
        ' each other on the same browser.
        ClickMenu(b, "Fish&#191;Chips", item)
        Assert.Equal(screen, OpenedScreen(b))
        ClickMenu(b, "Alpha Host", "Copy or Email Password Permalink")
        Assert.Equal("/passwords/shared/passwordpermalink.aspx?PasswordID=701&PasswordListID=70", OpenedScreen(b))
    End Sub

    <Fact>
    Public Sub RecentActivityRowsOpenThePasswordAndItsHistory()
        ' The record is added before the page opens, so it is in RadGrid2 from the start.
        Host.Sql("INSERT INTO Auditing (UserID, PasswordID, PasswordListID, Activity, Description) VALUES ('max', 703, 70, 'Password Updated', 'Max changed Gamma')")
        Dim b As New Browser("val")
        b.Open("?PasswordListID=70")
        Click(b, "RadGrid2", "Max changed Gamma", "ViewPasswordButtonFromAuditing")
        Assert.Equal("/passwords/shared/editpassword.aspx?PasswordID=703&PasswordListID=70", OpenedScreen(b))
        Click(b, "RadGrid2", "Max changed Gamma", "ViewHistoryButtonFromAuditing")
        Assert.Equal("/passwords/shared/passwordhistory.aspx?PasswordID=703&PasswordListID=70", OpenedScreen(b))
    End Sub

    <Fact>
    Public Sub StatusIconsAndTheMenuFilterRecentActivityOnTheRecord()
        ' Two records on different passwords show that the filter keeps only those of the clicked
        ' row.
        Host.Sql("INSERT INTO Auditing (UserID, PasswordID, PasswordListID, Activity, Description) VALUES ('max', 701, 70, 'Password Updated', 'Max changed Alpha'), ('max', 708, 70, 'Password Updated', 'Max changed Eta')")
        Dim b As New Browser("val")
        b.Open("?PasswordListID=70")
        Click(b, "RadGrid1", "Alpha Host", "ResetStatusImage")
        Assert.Contains("Max changed Alpha", b.Html)
        Assert.DoesNotContain("Max changed Eta", b.Html)
        Assert.Matches("id=""ClearFilterButton""[^>]*display:inline", b.Html)
        b.PostBack("ClearFilterButton")
        Assert.Contains("Max changed Eta", b.Html)
        ' The menu item filters on its own row, Eta, with no need to clear the filter first.
        ClickMenu(b, "Eta Host", "Filter Recent Activity on this Record")
        Assert.Contains("Max changed Eta", b.Html)
        Assert.DoesNotContain("Max changed Alpha", b.Html)
    End Sub

    <Fact>
    Public Sub PendingResetIconReloadsBothGrids()
        Dim b As New Browser("val")
        b.Open("?PasswordListID=70")
        ' Both changes come after the page has loaded, so both show only if the click reloads
        ' Recent Activity and the password grid.
        Host.Sql("INSERT INTO Auditing (UserID, PasswordID, PasswordListID, Activity, Description) VALUES ('max', 707, 70, 'Password Reset', 'Queued Host was reset')")
        Host.Sql("UPDATE Passwords SET Title = 'Queued Host Renamed' WHERE PasswordID = 707")
        Click(b, "RadGrid1", "Queued Host", "PendingResetImage")
        Assert.Contains("Queued Host was reset", b.Html)
        Assert.Contains("Queued Host Renamed", b.Html)
    End Sub

    <Fact>
    Public Sub ToggleFavoriteAddsAndRemovesTheUsersFavoriteAndTheRowShowsIt()
        Dim b As New Browser("val")
        b.Open("?PasswordListID=70")
        ClickMenu(b, "Kappa Host", "Toggle Favorite Status")
        Assert.Equal("1", Host.Sql("SELECT COUNT(*) FROM FavoritePasswords WHERE UserID = 'val' AND PasswordID = 710"))
        ' The row's Favorite element id is built from the RowOf prefix with "$" turned back into
        ' "_", e.g. RadGrid1_i9_Favorite.
        Assert.Contains(RowOf(b, "RadGrid1", "Kappa Host").Replace("$", "_") & "_Favorite", b.Html)
        Assert.Contains("&#39;Kappa Host&#39; was added to the user&#39;s favorite passwords.", b.Html)
        ClickMenu(b, "Kappa Host", "Toggle Favorite Status")
        Assert.Equal("0", Host.Sql("SELECT COUNT(*) FROM FavoritePasswords WHERE UserID = 'val' AND PasswordID = 710"))
        Assert.DoesNotContain(RowOf(b, "RadGrid1", "Kappa Host").Replace("$", "_") & "_Favorite", b.Html)
        ' Exactly one "Favorite Password Removed" record is kept for password 710.
        Assert.Equal("1", Audits("Favorite Password Removed", 710))
    End Sub

    <Fact>
    Public Sub DeleteRemovesThePasswordAndRecordsIt()
        Dim b As New Browser("max")
        b.Open("?PasswordListID=70")
        ClickMenu(b, "Beta Host", "Delete")
        Assert.Equal("0", Host.Sql("SELECT COUNT(*) FROM Passwords WHERE PasswordID = 702"))
        Assert.DoesNotContain(">Beta Host<", b.Html)
        Assert.Contains("The password &#39;Beta Host&#39; was deleted.", b.Html)
    End Sub

    <Fact>
    Public Sub ExpireNowAndHeartbeatRequestChangeThePasswordAndAreRecorded()
        Dim b As New Browser("max")
        b.Open("?PasswordListID=70")
        ClickMenu(b, "Gamma Host", "Expire Password Now")
        ' Only the date part of ExpiryDate is compared, against today's date in yyyy-MM-dd form.
        Assert.Equal(Date.Today.ToString("yyyy-MM-dd"), Host.Sql("SELECT substr(ExpiryDate, 1, 10) FROM Passwords WHERE PasswordID = 703"))
        Assert.Equal("1", Audits("Password Expired", 703))
        ClickMenu(b, "Gamma Host", "Send Account Heartbeat Request")
        Assert.StartsWith("Heartbeat request pending", Host.Sql("SELECT HeartbeatMessage FROM Passwords WHERE PasswordID = 703"))
        Assert.Contains("An account heartbeat was requested for &#39;Gamma Host&#39;.", b.Html)
    End Sub

    ' Val may only view the list, but checks in the password Val has checked out.
    <Fact>
    Public Sub CheckInEndsTheCheckOut()
        Dim b As New Browser("val")
        b.Open("?PasswordListID=70")
        ClickMenu(b, "Theta Host", "Check-In Password")
        ' Each column becomes "" when null, and the joined text is "" only when both are empty.
        Assert.Equal("", Host.Sql("SELECT IFNULL(CheckOutUserID, '') || IFNULL(CheckInAt, '') FROM Passwords WHERE PasswordID = 709"))
        Assert.Equal("1", Audits("Password Checked In", 709))
    End Sub

    <Fact>
    Public Sub RevealPutsTheFieldsValueInTheValueAndRecordsTheView()
        Dim b As New Browser("max")
        b.Open("?PasswordListID=70")
        ' The reveal posts the hidden ObjectID, ObjectValue (the field name) and PasswordID
        ' fields; the server puts the value into the TheValue field, which FormFields then reads
        ' from the new page.
        b.PostBack("GetValueButton", "", Browser.Fields("ObjectID", "RadGrid1_i0_MaskedGenericField1Button", "ObjectValue", "GenericField1", "PasswordID", "701"))
        Assert.Equal("alpha-pin-701", b.FormFields()("TheValue"))
        Assert.Contains("The PIN of &#39;Alpha Host&#39; was shown.", b.Html)
        ' TheValue is posted empty, so the value read afterwards comes from this reveal and not
        ' from the one before.
        b.PostBack("GetValueButton", "", Browser.Fields("ObjectID", "RadGrid1_i0_MaskedPasswordButton", "ObjectValue", "Password", "PasswordID", "701", "TheValue", ""))
        Assert.Equal("Alpha-Pass-701", b.FormFields()("TheValue"))
    End Sub

    <Fact>
    Public Sub CopyRecordsWhichFieldOfWhichPasswordWasCopied()
        Dim b As New Browser("val")
        b.Open("?PasswordListID=70")
        Assert.DoesNotContain("fish-pin-705", b.Html)
        Assert.Contains("<div class=""multiple"" id='705'", b.Html)
        ' The "¿"-separated fields are GenericField1Password, Fish, Chips, an empty field, 705 and
        ' fish; the title Fish¿Chips takes two of them, yet the message still names it whole and
        ' the copy is recorded on 705.
        b.PostBack("AddAuditLink", "", Browser.Fields("hiddenPasswordField", "GenericField1Password¿Fish¿Chips¿¿705¿fish"))
        Assert.Equal("fish-pin-705", b.FormFields()("TheValue"))
        Assert.Contains("The PIN of &#39;Fish&#191;Chips&#39; was copied to the clipboard.", b.Html)
        Assert.Equal("1", Host.Sql("SELECT COUNT(*) FROM Auditing WHERE PasswordID = 705 AND UserID = 'val' AND Activity = 'Password Copied to Clipboard'"))
    End Sub

    <Fact>
    Public Sub ClickingAUsersBarFiltersRecentActivityToThatUser()
        Host.Sql("INSERT INTO Auditing (UserID, PasswordID, PasswordListID, Activity, Description) VALUES ('max', 701, 70, 'Password Updated', 'Chart: by Max'), ('ann', 701, 70, 'Password Updated', 'Chart: by Ann')")
        Dim b As New Browser("val")
        b.Open("?PasswordListID=70")
        ' The same postback the page's ajaxRequest makes: RadAjaxManager1 as target and
        ' "FilterUserID¿max" as argument.
        b.PostBack("RadAjaxManager1", "FilterUserID¿max")
        Assert.Contains("Chart: by Max", b.Html)
        Assert.DoesNotContain("Chart: by Ann", b.Html)
        Assert.Matches("id=""ClearFilterButton""[^>]*display:inline", b.Html)
    End Sub

    <Fact>
    Public Sub ClickingAStrengthSliceNarrowsThePasswordsToThatStrength()
        Dim b As New Browser("val")
        b.Open("?PasswordListID=1")
        ' "FilterStrength¿Weak" keeps Web Server, rated Weak, and drops Mail Server.
        b.PostBack("RadAjaxManager1", "FilterStrength¿Weak")
        Assert.Contains(">Web Server<", b.Html)
        Assert.DoesNotContain(">Mail Server<", b.Html)
        Assert.Matches("id=""ClearFilterButton2""[^>]*display:inline", b.Html)
        b.PostBack("ClearFilterButton2")
        Assert.Contains(">Mail Server<", b.Html)
    End Sub

    ' The rules the jobs rest on.

    <Fact>
    Public Sub AViewerCannotDeleteOrExpireAndIsToldSo()
        Dim b As New Browser("val")
        b.Open("?PasswordListID=70")
        ClickMenu(b, "Eta Host", "Delete")
        Assert.Contains("displayPopupMessage('You need Modify or Administrator permissions on this password to do that.')", b.Html)
        ClickMenu(b, "Eta Host", "Expire Password Now")
        ' sqlite3 separates columns with "|" and prints NULL as nothing, so "1|" means the
        ' password still exists and its ExpiryDate is still null.
        Assert.Equal("1|", Host.Sql("SELECT COUNT(*), MAX(ExpiryDate) FROM Passwords WHERE PasswordID = 708"))
        Assert.Equal("0", Host.Sql("SELECT COUNT(*) FROM Auditing WHERE PasswordID = 708 AND Activity IN ('Password Deleted', 'Password Expired')"))
    End Sub

    <Theory>
    <InlineData("val", "GenericField1", "706")>
    <InlineData("hid", "Password", "701")>
    <InlineData("ann", "Password", "704")>
    <InlineData("ann", "Notes", "701")>
    Public Sub RevealIsRefusedWhereTheUserMayNotSeeTheValue(ByVal user As String, ByVal field As String, ByVal id As String)
        Dim b As New Browser(user)
        b.Open("?PasswordListID=70")
        ' ObjectID is "x" here; each case pairs a user, a field and a password that user may not
        ' reveal.
        b.PostBack("GetValueButton", "", Browser.Fields("ObjectID", "x", "ObjectValue", field, "PasswordID", id))
        ' Nothing is put into TheValue, and no "Password Viewed" record is written for that user
        ' and password.
        Assert.Equal("", b.FormFields()("TheValue"))
        Assert.Equal("0", Host.Sql("SELECT COUNT(*) FROM Auditing WHERE PasswordListID = 70 AND UserID = '" & user & "' AND PasswordID = " & id & " AND Activity = 'Password Viewed'"))
    End Sub

    <Theory>
    <InlineData("val", "706")>
    <InlineData("hid", "701")>
    <InlineData("ann", "704")>
    Public Sub CopyOfAPasswordTheUserMayNotSeeGivesNothingAndIsNotRecorded(ByVal user As String, ByVal id As String)
        Dim b As New Browser(user)
        b.Open("?PasswordListID=70")
        ' Fields are the field name, the title "Host", an empty field, the password id and "x".
        b.PostBack("AddAuditLink", "", Browser.Fields("hiddenPasswordField", "Password¿Host¿¿" & id & "¿x"))
        Assert.Equal("", b.FormFields()("TheValue"))
        Assert.Equal("0", Host.Sql("SELECT COUNT(*) FROM Auditing WHERE PasswordID = " & id & " AND UserID = '" & user & "' AND Activity = 'Password Copied to Clipboard'"))
    End Sub

End Class
