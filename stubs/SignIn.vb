' Stand-in for the larger program's sign-in, which is not part of this project. It signs in the user that the
' appSetting "SignInUser" names (a cookie "SignInUser" may pick another user) and fills Session with the UserID
' and the user's preferences from the Users table, in the types the page compares them with.
Public Class SignIn
    Implements IHttpModule

    Public Sub Init(application As HttpApplication) Implements IHttpModule.Init
        AddHandler application.PostAcquireRequestState, AddressOf SignInUser
    End Sub

    Public Sub Dispose() Implements IHttpModule.Dispose
    End Sub

    Private Sub SignInUser(sender As Object, e As EventArgs)
        Dim context = CType(sender, HttpApplication).Context
        Dim session = context.Session
        If session Is Nothing Then Return
        Dim cookie = context.Request.Cookies("SignInUser")
        Dim user As String
        If cookie IsNot Nothing AndAlso cookie.Value <> "" AndAlso cookie.Value <> CStr(session("UserID")) Then
            user = cookie.Value
        ElseIf CStr(session("UserID")) = "" Then
            user = ConfigurationManager.AppSettings("SignInUser")
        Else
            Return
        End If
        Dim rows = Database.Query("SELECT * FROM Users WHERE UserID = @p0", user).Rows
        If rows.Count = 0 Then Return
        Dim row = rows(0)
        session("UserID") = row("UserID").ToString()
        For Each key In {"HidePasswords", "ShowGuide", "ShowTour", "PassiveNode", "WebCharts", "ShowAccountTypeLabel", "RecentActivity_Visible", "NavigatedFromAdministration"}
            session(key) = CBool(row(key))
        Next
        For Each key In {"DisableGuidedTour", "Notes_Visible"}
            session(key) = CBool(row(key)).ToString()
        Next
        For Each key In {"AutoHidePasswords", "AutoHidePasswordsComplexity", "AutoHidePasswordsLength"}
            session(key) = row(key).ToString()
        Next
    End Sub

End Class
