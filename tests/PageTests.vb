' Jobs of the page, done through the running page as a browser does them.
<Collection("page")>
Public Class PageTests

    <Fact>
    Public Sub OpeningAListServesThePageWithItsGridsAndExportButtons()
        Dim b As New Browser("ann")
        b.Open("?PasswordListID=1")
        Assert.Contains("<form", b.Html)
        Assert.Contains("id=""RadGrid1""", b.Html)
        Assert.Contains("id=""RadGrid2""", b.Html)
        For Each button In {"ExportButton", "ExportPasswordStrengthButton", "ExportHistoryButton", "ExportPermissionsButton", "EnumeratedPermissionsButton"}
            Assert.Contains("id=""" & button & """", b.Html)
        Next
    End Sub

End Class
