Partial Public Class passwords_Shared_viewpasswords
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ' Mono's Control has no ValidateRequestMode; the generated page sets it.
    Public Property ValidateRequestMode As ValidateRequestMode

    Protected Function MaskPassword(ByVal value As String) As String
        Return ""
    End Function

    Protected Function GetPasswordStrengthText2(ByVal value As String) As String
        Return ""
    End Function

    Protected Function GetPasswordStrengthImage(ByVal strength As String) As String
        Return ""
    End Function

    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)
    End Sub

    Protected Sub AddAuditEvent(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

End Class
