Partial Public Class passwords_Shared_viewpasswords

#Region "Export reports"

    ' The five reports under EXPORT in the list administrator menus: each hidden button posts back in full and gets
    ' a CSV file of the list back. The passwords are those the administrator sees in the grid.
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExportButton.Click, ExportPasswordStrengthButton.Click, ExportHistoryButton.Click, ExportPermissionsButton.Click, EnumeratedPermissionsButton.Click
        If Permission <> "A" Then Return
        Dim passwords As DataTable = Database.Query("SELECT * FROM PasswordRows WHERE ForUserID = @p0 AND PasswordListID = @p1 ORDER BY Title", UserID, PasswordListID)
        If sender Is ExportButton Then
            Dim columns As String() = {"Title", "UserName", "Description"}.Concat(Enumerable.Range(1, 10).Select(Function(n) "GenericField" & n)).
                Concat({"AccountType", "URL", "Password", "ExpiryDate", "Notes"}).Where(Function(c) c = "Title" OrElse CBool(PasswordListRow(c & "_Visible"))).ToArray()
            SendCsv("All Passwords Report", columns.Select(Function(c) If(c.StartsWith("GenericField"), PasswordListRow(c & "_Label"), System.Text.RegularExpressions.Regex.Replace(c, "(?<=[a-z])(?=[A-Z])", " "))).ToArray(),
                passwords.Rows.Cast(Of DataRow).Select(Function(r) columns.Select(Function(c) r(c)).ToArray()))
        ElseIf sender Is ExportPasswordStrengthButton Then
            SendCsv("Password Strength Report", {"Title", "User Name", "Password Strength", "Strength"},
                passwords.Rows.Cast(Of DataRow).Select(Function(r) New Object() {r("Title"), r("UserName"), Strength(r("Password").ToString()), StrengthText(Strength(r("Password").ToString()))}))
        ElseIf sender Is ExportHistoryButton Then
            SendCsv("All Password History Report", {"Password", "Date Changed", "Changed By", "Title", "User Name", "Old Password"}, ReportRows(Database.Query(
                "SELECT p.Title AS CurrentTitle, h.DateChanged, IFNULL(u.DisplayName, h.UserID) AS ChangedBy, h.Title, h.UserName, h.Password FROM PasswordHistory h " &
                "JOIN PasswordRows p ON p.PasswordID = h.PasswordID AND p.ForUserID = @p0 AND p.PasswordListID = @p1 LEFT JOIN Users u ON u.UserID = h.UserID " &
                "ORDER BY p.Title, h.DateChanged DESC", UserID, PasswordListID)))
        ElseIf sender Is ExportPermissionsButton Then
            SendCsv("Standard Permissions Report", {"User", "User ID", "Permission"}, ReportRows(Database.Query(
                "SELECT u.DisplayName, p.UserID, p.Permission FROM PasswordListPermissions p JOIN Users u ON u.UserID = p.UserID " &
                "WHERE p.PasswordListID = @p0 ORDER BY u.DisplayName", PasswordListID)))
        Else
            ' Each user's access to the list, then to each password: a password with individual permissions is seen
            ' only by the users named there, with that permission (view PasswordRows).
            SendCsv("Enumerated Permissions Report", {"User", "User ID", "Type", "Name", "Permission"}, ReportRows(Database.Query(
                "SELECT u.DisplayName, u.UserID, 'Password List' AS Type, l.PasswordList AS Name, p.Permission FROM PasswordListPermissions p " &
                "JOIN Users u ON u.UserID = p.UserID JOIN PasswordLists l ON l.PasswordListID = p.PasswordListID WHERE p.PasswordListID = @p0 " &
                "UNION ALL SELECT u.DisplayName, u.UserID, 'Password', r.Title, r.Permissions FROM PasswordRows r JOIN Users u ON u.UserID = r.ForUserID " &
                "WHERE r.PasswordListID = @p0 ORDER BY 1, 3 DESC, 4", PasswordListID)))
        End If
    End Sub

    ' The rows of a report's query, with permissions (V, M, A) by their names.
    Private Shared Function ReportRows(ByVal table As DataTable) As IEnumerable(Of Object())
        Return table.Rows.Cast(Of DataRow).Select(Function(r) r.ItemArray.Select(Function(v, i) If(table.Columns(i).ColumnName.StartsWith("Permission"), PermissionNames(CStr(v)), v)).ToArray())
    End Function

    Private Sub SendCsv(ByVal report As String, ByVal header As Object(), ByVal rows As IEnumerable(Of Object()))
        AddAudit("Export", "The " & report & " was exported.")
        Dim fileName As String = System.Text.RegularExpressions.Regex.Replace(PasswordListRow("PasswordList").ToString() & " - " & report, "[\\/:*?""<>|\x00-\x1F]", "") & ".csv"
        Response.Clear()
        Response.ContentType = "text/csv"
        Response.AddHeader("Content-Disposition", "attachment; filename=""" & fileName & """")
        For Each row In New Object()() {header}.Concat(rows)
            Response.Write(String.Join(",", row.Select(Function(v) CsvValue(v))) & vbCrLf)
        Next
        Response.End()
    End Sub

    ' A CSV field: quoted, with its quotes doubled, when it holds a comma, a quote or a line break.
    Public Shared Function CsvValue(ByVal value As Object) As String
        Dim text As String = Convert.ToString(value)
        Return If(text.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0, text, """" & text.Replace("""", """""") & """")
    End Function

#End Region

End Class
