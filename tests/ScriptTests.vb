' The page's own client script, written from its string resource between the page's inline code: every script block
' parses, with and without the optional re-mask segments, and the head's style block closes around the sprite address.
<Collection("page")>
Public Class ScriptTests

    <Theory>
    <InlineData("val")>
    <InlineData("aut")>
    Public Sub EveryScriptBlockOfThePageParses(ByVal user As String)
        Dim b As New Browser(user)
        b.Open("?PasswordListID=3")
        Dim blocks As MatchCollection = Regex.Matches(b.Html, "<script(?![^>]*\bsrc=)[^>]*>(.*?)</script>", RegexOptions.Singleline)
        Assert.Contains(blocks.Cast(Of Match), Function(m) m.Value.Contains("function createCharts()"))
        For Each block As Match In blocks
            Dim file As String = System.IO.Path.Combine(Host.Root, ".run", "block.js")
            System.IO.File.WriteAllText(file, block.Groups(1).Value)
            Host.Shell("node --check '" & file & "'")
        Next
        Assert.Matches("<style[^>]*>[^<]*url\('/stubs/empty.gif'\)[^<]*</style>", b.Html)
    End Sub

End Class
