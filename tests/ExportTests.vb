' The five export reports: each hidden export button posts back in full and the answer is a CSV download of the list.
<Collection("page")>
Public Class ExportTests

    ' Opens the list as the user and clicks the export button; returns what comes back.
    Private Shared Function Export(ByVal button As String, Optional ByVal list As Integer = 1, Optional ByVal b As Browser = Nothing) As String
        ' A browser passed in keeps its cookies, and the caller reads its ContentType and Headers
        ' after the export; otherwise a new browser signed in as "ann" is used.
        b = If(b, New Browser("ann"))
        b.Open("?PasswordListID=" & list)
        ' No fields are added, so the postback carries the page's own form values with the button
        ' as __EVENTTARGET.
        Return b.PostBack(button)
    End Function

    <Fact>
    Public Sub AllPasswordsReportHasThePasswordsUnderTheListsLabels()
        ' The count is read before and after the export because all tests share one database, so
        ' only the difference of exactly one shows that this export was recorded.
        Dim audits As String = "SELECT COUNT(*) FROM Auditing WHERE UserID = 'ann' AND PasswordListID = 1 AND Activity = 'Export' AND Description = 'The All Passwords Report was exported.'"
        Dim before As Integer = CInt(Host.Sql(audits))
        Dim b As New Browser("ann")
        Dim csv As String = Export("ExportButton", 1, b)
        ' ContentType and Headers describe the CSV response, while b.Html still holds the list
        ' page because the CSV is not HTML.
        Assert.StartsWith("text/csv", b.ContentType)
        Assert.Equal("attachment; filename=""Test Servers - All Passwords Report.csv""", b.Headers("Content-Disposition"))
        Assert.StartsWith("Title,User Name,Description,Enable Secret,Console,Account Type,URL,Password,Expiry Date,Notes" & vbCrLf, csv)
        Assert.Contains(vbCrLf & "Mail Server,postmaster,Mail relay,en-secret-1,https://mail.test,,https://mail.test,M@il-Pass-2024!,,Relay only" & vbCrLf, csv)
        Assert.DoesNotContain("Ann Key", csv)
        Assert.Equal(before + 1, CInt(Host.Sql(audits)))
    End Sub

    <Fact>
    Public Sub PasswordStrengthReportHasEachPasswordsStrengthAsTheGridRates()
        Dim csv As String = Export("ExportPasswordStrengthButton")
        ' The exact text is compared, so the order of the rows, the header and the CRLF after
        ' every row, including the last, all count.
        Assert.Equal("Title,User Name,Password Strength,Strength" & vbCrLf & "Mail Server,postmaster,85,Very Strong" & vbCrLf &
            "Web Server,www,38,Weak" & vbCrLf & "Zeta Router,admin,79,Strong" & vbCrLf, csv)
    End Sub

    <Fact>
    Public Sub HistoryReportHasTheHistoryOfTheListsPasswordsOnly()
        Dim csv As String = Export("ExportHistoryButton")
        Assert.StartsWith("Password,Date Changed,Changed By,Title,User Name,Old Password" & vbCrLf & "Mail Server,", csv)
        Assert.Contains(",Max Modify,Mail Relay,postmaster,Old-Mail-1" & vbCrLf, csv)
        Assert.DoesNotContain("old-ann-key", csv)
    End Sub

    <Fact>
    Public Sub StandardPermissionsReportHasWhoMayDoWhatOnTheList()
        Dim csv As String = Export("ExportPermissionsButton")
        ' Users come in order of display name, each with the one permission they hold on list 1.
        Assert.Equal("User,User ID,Permission" & vbCrLf & "Ann Admin,ann,Administrator" & vbCrLf & "Hid Den,hid,View" & vbCrLf &
            "Max Modify,max,Modify" & vbCrLf & "Val Viewer,val,View" & vbCrLf, csv)
    End Sub

    <Fact>
    Public Sub EnumeratedPermissionsReportHasEachUsersAccessWithIndividualPermissionsOverridingTheList()
        Dim b As New Browser("ann")
        ' List 60 is named "Routers: Core/Edge", yet the file name reads "Routers CoreEdge": the
        ' ":" and "/" are dropped from the file name, while the CSV rows below keep the full name.
        Dim csv As String = Export("EnumeratedPermissionsButton", 60, b)
        Assert.Equal("attachment; filename=""Routers CoreEdge - Enumerated Permissions Report.csv""", b.Headers("Content-Disposition"))
        ' Max holds Modify on the list but View on Vault Key, so the password's own permission
        ' wins over the list's; Val gets no Vault Key row at all.
        Assert.Equal(String.Join(vbCrLf, "User,User ID,Type,Name,Permission",
            "Ann Admin,ann,Password List,Routers: Core/Edge,Administrator", "Ann Admin,ann,Password,Core Switch,Administrator", "Ann Admin,ann,Password,Vault Key,Administrator",
            "Max Modify,max,Password List,Routers: Core/Edge,Modify", "Max Modify,max,Password,Core Switch,Modify", "Max Modify,max,Password,Vault Key,View",
            "Val Viewer,val,Password List,Routers: Core/Edge,View", "Val Viewer,val,Password,Core Switch,View") & vbCrLf, csv)
    End Sub

    <Fact>
    Public Sub ValuesWithCommasOrQuotesAreQuotedWithTheirQuotesDoubled()
        Dim csv As String = Export("ExportButton")
        ' VB doubles every quote in a literal, so the CSV text expected is "Core, ""quoted"",
        ' router": a value with a comma or quote is wrapped in quotes and its own quotes are
        ' doubled; "Zeta,Router""1" follows the same rule.
        Assert.Contains(vbCrLf & "Zeta Router,admin,""Core, """"quoted"""", router"",,,,,""Zeta,Router""""1"",," & vbCrLf, csv)
    End Sub

    <Fact>
    Public Sub AViewerGetsNoReportButThePage()
        Dim b As New Browser("val")
        ' "val" only views list 1, so the export postback gives back the HTML page with no CSV
        ' header in it.
        Dim text As String = Export("ExportButton", 1, b)
        Assert.StartsWith("text/html", b.ContentType)
        Assert.Contains("<form", text)
        Assert.DoesNotContain("Title,User Name", text)
    End Sub

End Class
