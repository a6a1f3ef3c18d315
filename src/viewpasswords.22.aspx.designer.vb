Partial Public Class passwords_Shared_viewpasswords

    '''<summary>
    '''SiteLocationLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SiteLocationLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''SharedPrivateImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SharedPrivateImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''SharedPrivateLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SharedPrivateLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''PermissionsLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PermissionsLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''ViewGuideImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ViewGuideImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''ViewGuideButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ViewGuideButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''PasswordStrengthImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordStrengthImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''PasswordStrengthButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordStrengthButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''GridHeaderInformation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GridHeaderInformation As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadCodeBlock2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock

    '''<summary>
    '''AddButton2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AddButton2 As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ModifyActions2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ModifyActions2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''DocumentsButton2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DocumentsButton2 As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''PermalinkButton2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PermalinkButton2 As Global.System.Web.UI.WebControls.LinkButton
End Class
