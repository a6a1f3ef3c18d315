' Opens the page over HTTP as a browser does: keeps its cookies, reads the form's fields and posts them back
' with __EVENTTARGET and __EVENTARGUMENT.
Public Class Browser

    ''' <summary>
    ''' One container serves every request of this instance, so the sign-in cookie and any cookies
    ''' the server sets carry over from Open to each later PostBack.
    ''' </summary>
    Public ReadOnly Cookies As New System.Net.CookieContainer()
    ''' <summary>
    ''' Html and Address change only on text/html responses (see Send), so after a CSV download they
    ''' still hold the last page and further postbacks keep working; ContentType and Headers always
    ''' describe the last response.
    ''' </summary>
    Public Html As String
    Public Address As Uri
    Public ContentType As String
    Public Headers As System.Net.WebHeaderCollection

    Public Sub New(Optional ByVal user As String = Nothing)
        If user IsNot Nothing Then Cookies.Add(New System.Net.Cookie("SignInUser", user, "/", "127.0.0.1"))
    End Sub

    Public Function Open(ByVal query As String) As String
        ' The query is appended as given, so it must start with "?", e.g. "?PasswordListID=1".
        Return Send(New Uri("http://127.0.0.1:" & Host.Port & "/passwords/shared/viewpasswords.aspx" & query), Nothing)
    End Function

    ' Posts the form back as a click on the control whose UniqueID is target; fields overrides or adds form values.
    Public Function PostBack(ByVal target As String, Optional ByVal argument As String = "", Optional ByVal fields As Dictionary(Of String, String) = Nothing) As String
        ' Starting from the fields on the current page makes the postback carry every value the
        ' page shows, as a browser would; the event target and argument are then set over them.
        Dim form As Dictionary(Of String, String) = FormFields()
        form("__EVENTTARGET") = target
        form("__EVENTARGUMENT") = argument
        If fields IsNot Nothing Then
            For Each field In fields
                ' A Nothing value drops the field entirely, which is how a test posts an unchecked
                ' check box.
                If field.Value Is Nothing Then form.Remove(field.Key) Else form(field.Key) = field.Value
            Next
        End If
        ' The action comes from the first form tag on the page, HTML-decoded (so &amp; becomes &),
        ' and is resolved against the address of that page.
        Dim action As String = System.Web.HttpUtility.HtmlDecode(Regex.Match(Html, "<form[^>]*action=""([^""]*)""").Groups(1).Value)
        Dim body As String = String.Join("&", form.Select(Function(f) Uri.EscapeDataString(f.Key) & "=" & Uri.EscapeDataString(f.Value)))
        Return Send(New Uri(Address, action), body)
    End Function

    ' Form values for PostBack, given as name, value, name, value …
    Public Shared Function Fields(ByVal ParamArray pairs As String()) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        ' Pairs are read two at a time, so an odd count makes the last pairs(i + 1) throw
        ' IndexOutOfRangeException; a name given twice keeps its later value.
        For i = 0 To pairs.Length - 1 Step 2
            d(pairs(i)) = pairs(i + 1)
        Next
        Return d
    End Function

    ' The values a browser would send: hidden and text inputs, checked boxes, the selected option of each select.
    Public Function FormFields() As Dictionary(Of String, String)
        Dim form As New Dictionary(Of String, String)
        ' Only double-quoted attributes are read, since Attribute matches name="…"; an input
        ' without a type gives "" and is sent like a text input.
        For Each input As Match In Regex.Matches(Html, "<input\b[^>]*>", RegexOptions.IgnoreCase)
            Dim name As String = Attribute(input.Value, "name")
            Dim type As String = Attribute(input.Value, "type").ToLowerInvariant()
            If name = "" OrElse type = "submit" OrElse type = "image" OrElse type = "button" Then Continue For
            ' Unchecked boxes and radios are left out, as a browser leaves them out; "checked" is
            ' found as a whole word anywhere in the tag.
            If (type = "checkbox" OrElse type = "radio") AndAlso Not Regex.IsMatch(input.Value, "\bchecked\b") Then Continue For
            ' A check box without a value sends "on", as browsers do; a later input with the same
            ' name overwrites the earlier one.
            form(name) = If(type = "checkbox" AndAlso Attribute(input.Value, "value") = "", "on", Attribute(input.Value, "value"))
        Next
        ' The lazy .*? with Singleline lets each match span lines yet stop at its own </select>.
        For Each sel As Match In Regex.Matches(Html, "<select\b[^>]*>(.*?)</select>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim chosen As Match = Regex.Match(sel.Groups(1).Value, "<option\b[^>]*\bselected\b[^>]*>", RegexOptions.IgnoreCase)
            ' With no selected option the first option is sent, as a browser does for a
            ' single-choice list; a select with no options adds nothing.
            If Not chosen.Success Then chosen = Regex.Match(sel.Groups(1).Value, "<option\b[^>]*>", RegexOptions.IgnoreCase)
            If chosen.Success Then form(Attribute(sel.Value, "name")) = Attribute(chosen.Value, "value")
        Next
        Return form
    End Function

    Public Shared Function Attribute(ByVal tag As String, ByVal name As String) As String
        ' Gives the first matching attribute in the tag, HTML-decoded, or "" when there is none;
        ' the name is put into the pattern as it stands.
        Return System.Web.HttpUtility.HtmlDecode(Regex.Match(tag, "\b" & name & "=""([^""]*)""", RegexOptions.IgnoreCase).Groups(1).Value)
    End Function

    Private Function Send(ByVal url As Uri, ByVal body As String) As String
        Dim request As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create(url), System.Net.HttpWebRequest)
        request.CookieContainer = Cookies
        ' Redirects are followed, and Address is later taken from ResponseUri, so it is the final
        ' address and not the requested one.
        request.AllowAutoRedirect = True
        If body IsNot Nothing Then
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            ' Closing the writer finishes the request body before GetResponse sends it.
            Using w As New System.IO.StreamWriter(request.GetRequestStream())
                w.Write(body)
            End Using
        End If
        Dim response As System.Net.HttpWebResponse
        Try
            response = CType(request.GetResponse(), System.Net.HttpWebResponse)
        Catch ex As System.Net.WebException When ex.Response IsNot Nothing
            response = CType(ex.Response, System.Net.HttpWebResponse)
        End Try
        Using reader As New System.IO.StreamReader(response.GetResponseStream())
            Dim text As String = reader.ReadToEnd()
            ContentType = response.ContentType
            Headers = response.Headers
            If ContentType.StartsWith("text/html") Then
                Html = text
                Address = response.ResponseUri
            End If
            Return text
        End Using
    End Function

End Class
