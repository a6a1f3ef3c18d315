' Renders the client-side script for the shared password list view. It interleaves fixed script
' text with per-request values taken from session state, the query string and server control
' client IDs. Its one method writes everything in strict sequence to the supplied writer, so the
' emitted JavaScript is only valid if each fragment appears in this order. Conditional branches
' decide which statements exist at all: focusing the list selector, refreshing the parent tree,
' opening the tour, and applying auto-hide timing and password rules. Each written fragment is
' bracketed by a begin/end tracing call pair recording where it sits in the page markup.
Imports System.Data.SqlClient
Imports System.IO
Imports Telerik.Web.UI
Imports System.Web.HttpUtility
Imports System.Net.Mail

Namespace ASP
Partial Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Writes the script into __w; parameterContainer is not read here. Begin tracing calls carry
    ''' the page path, a character position, a length and whether the fragment is literal text. The
    ''' positions chain: 2767 plus 63 gives 2830, the start of the next span.
    ''' </summary>
    Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 2767, 63, True})
' Opens the script element and leaves a single-quoted string open, so the next write supplies the
' list ID as its content.
__w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & vbCrLf & "    var PasswordListID = '")
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 2830, 31, False})
' The session list ID filled in here is reused later for the tree refresh and two further script
' blocks.
__w.Write(Session("PasswordListID"))
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 2861, 2439, True})
' Writes a stretch of the page's stored literal markup, selected by offset 789 and length 2440, to
' continue the script between dynamic values.
Me.WriteUTF8ResourceString(__w, 789, 2440, False)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
' This tracing span stays open across the If. When the condition fails, the End call after End If
' closes it, so Begin and End stay paired on both paths.
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 5300, 55, False})
' In Visual Basic a missing QuickNav parameter compares as an empty string. The focus script is
' therefore emitted unless the value is exactly 'true'.
If Request.QueryString("QuickNav") <> "true" Then
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 5355, 150, True})
__w.Write(" //we only do this if we haven't navigated from the Quick Navigation listbox in /navigation/passwords.aspx" & vbCrLf & "                    var comboBox = $find(""")
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 5505, 27, False})
' The client ID lets $find locate the combo box on the client, where the rendered ID can differ
' from the server ID inside naming containers.
__w.Write(RadComboBox1.ClientID)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 5532, 64, True})
__w.Write(""");" & vbCrLf & "                    comboBox.focus();" & vbCrLf & "                    ")
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 5596, 12, False})
End If
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 5608, 61, True})
' Closes a callback with a 100 delay argument, so the focus call, when emitted, runs inside that
' timed callback.
__w.Write(vbCrLf & "                    }, 100);" & vbCrLf & "            }" & vbCrLf & vbCrLf & "            ")
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 5669, 57, False})
' Only RefreshTree=True makes the page call the parent's RefreshPasswordsTree with the current
' list ID.
If Request.QueryString("RefreshTree") = "True" Then
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 5726, 171, True})
__w.Write(vbCrLf & "                //Path is up to /defaultshell.aspx, down to /navshell.aspx, then down to /navigation/passwords.aspx" & vbCrLf & "                window.parent.RefreshPasswordsTree('")
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 5897, 31, False})
' The same session list ID, written into the quoted argument of the parent tree refresh.
__w.Write(Session("PasswordListID"))
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 5928, 17, True})
__w.Write("');" & vbCrLf & "            ")
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 5945, 176, False})
End If
' The tour opens only on a non-passive node when ShowTour is set and DisableGuidedTour equals the
' string 'False'. Because And does not short-circuit, both of those session reads run whenever
' PassiveNode is False.
If Session("PassiveNode") = False AndAlso (Session("ShowTour") = True And Session("DisableGuidedTour") = "False") Then
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 6121, 145, True})
' The tour popup is opened at 615 by 390.
__w.Write(vbCrLf & "                //Opening the tour popup window" & vbCrLf & "                top.openMyRadWindow('/help/tips/viewtour.aspx', 615, 390);" & vbCrLf & vbCrLf & "                ")
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 6266, 40, False})
End If
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 6306, 156, True})
__w.Write(vbCrLf & vbCrLf & "            //If the passed URL is for a Password Permalink, we need to open the Edit Popup screen as appropriate." & vbCrLf & "            var viewPasswordLink = '")
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 6462, 40, False})
' ViewPassword is string-encoded for JavaScript so quotes or line breaks in the parameter stay
' inside the literal. The edit popup opens only when it equals 'true'.
__w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPassword")))
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 6502, 88, True})
__w.Write("';" & vbCrLf & "            if (viewPasswordLink == 'true') {" & vbCrLf & "                var myQueryString = '")
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 6590, 37, False})
' The whole query string is forwarded, so each parameter of this request reaches the edit popup.
' For example, ViewPassword=true&x=7 becomes
' /passwords/shared/editpassword.aspx?ViewPassword=true&x=7, opened at 720 by 550.
__w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString.ToString))
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 6627, 253, True})
__w.Write("';" & vbCrLf & "                var popupURL = '/passwords/shared/editpassword.aspx?' + myQueryString;" & vbCrLf & "                OpenAddEditPasswordWindow(popupURL, 720, 550);" & vbCrLf & "            }" & vbCrLf & vbCrLf & "           //Display the popup guide if we need to" & vbCrLf & "           var ShowGuide = '")
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 6880, 49, False})
' ShowGuide is HTML-encoded before it lands in the script string.
__w.Write(System.Web.HttpUtility.HtmlEncode(Session("ShowGuide")))
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 6929, 6129, True})
Me.WriteUTF8ResourceString(__w, 3229, 6130, False)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 13058, 43, False})
' NavigatedFromAdministration is emitted twice, each time into a separate stretch of script
' between stored markup blocks.
__w.Write(Session("NavigatedFromAdministration"))
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 13101, 1693, True})
Me.WriteUTF8ResourceString(__w, 9359, 1693, True)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 14794, 43, False})
__w.Write(Session("NavigatedFromAdministration"))
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 14837, 2714, True})
Me.WriteUTF8ResourceString(__w, 11052, 2714, True)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 17551, 31, False})
' The AJAX manager's client ID is written into several handlers. The literal after the last
' occurrence shows how each is completed, as $find(...).ajaxRequest(arg3).
__w.Write(RadAjaxManager1.ClientID)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 17582, 495, True})
Me.WriteUTF8ResourceString(__w, 13766, 495, True)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 18077, 31, False})
__w.Write(RadAjaxManager1.ClientID)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 18108, 412, True})
Me.WriteUTF8ResourceString(__w, 14261, 412, True)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 18520, 31, False})
__w.Write(RadAjaxManager1.ClientID)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 18551, 107, True})
__w.Write(""").ajaxRequest(arg3);" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function filterUserID(UserID) {" & vbCrLf & "        var RecentActivity_Visible = '")
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 18658, 39, False})
' Gives filterUserID the session's recent-activity visibility flag as a quoted string.
__w.Write(Session("RecentActivity_Visible"))
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 18697, 373, True})
Me.WriteUTF8ResourceString(__w, 14673, 373, True)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 19070, 31, False})
__w.Write(RadAjaxManager1.ClientID)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 19101, 880, True})
Me.WriteUTF8ResourceString(__w, 15046, 881, False)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 19981, 31, False})
' Splices the list ID between two large stored markup blocks, which hold most of the remaining
' handler script.
__w.Write(Session("PasswordListID"))
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 20012, 4620, True})
Me.WriteUTF8ResourceString(__w, 15927, 4626, False)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 24632, 59, False})
' ToString is called on the session value directly, so the entry must exist. An empty string drops
' the timeout assignment entirely.
If Session("AutoHidePasswords").ToString <> "" Then
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 24691, 42, True})
' The value is parsed and scaled by 1000: a stored 30 gives timeOutValue 30000.
__w.Write(vbCrLf & "                timeOutValue = parseInt(")
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 24733, 34, False})
__w.Write(Session("AutoHidePasswords"))
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 24767, 23, True})
__w.Write(") * 1000;" & vbCrLf & "            ")
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 24790, 107, False})
End If
' Complexity and length rules follow the same pattern. Each block, with its session value spliced
' between two stored markup fragments, is written only when that setting is non-empty.
If Session("AutoHidePasswordsComplexity").ToString <> "" Then
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 24897, 343, True})
Me.WriteUTF8ResourceString(__w, 20553, 343, True)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 25240, 43, False})
__w.Write(Session("AutoHidePasswordsComplexity"))
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 25283, 946, True})
Me.WriteUTF8ResourceString(__w, 20896, 946, True)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 26229, 101, False})
End If
' As with complexity, a missing length entry would fail at ToString, while an empty one omits the
' length rule script.
If Session("AutoHidePasswordsLength").ToString <> "" Then
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 26330, 337, True})
Me.WriteUTF8ResourceString(__w, 21842, 337, True)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 26667, 39, False})
__w.Write(Session("AutoHidePasswordsLength"))
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 26706, 677, True})
Me.WriteUTF8ResourceString(__w, 22179, 677, True)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 27383, 12, False})
End If
' Closes whichever span is open: the one begun inside the length block, or the one begun before it
' when that block is skipped.
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 27395, 3748, True})
Me.WriteUTF8ResourceString(__w, 22856, 3748, True)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 31143, 30, False})
' The final list ID insertion; the last stored block after it completes the output.
__w.Write(Session("PasswordListID"))
Me.__PageInspector_EndRenderTracing(New Object() {__w})
Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/viewpasswords.aspx", 31173, 587, True})
Me.WriteUTF8ResourceString(__w, 26604, 587, True)
Me.__PageInspector_EndRenderTracing(New Object() {__w})
End Sub

End Class
End Namespace
