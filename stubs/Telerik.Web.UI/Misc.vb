' Stands in for Telerik.Web.UI (which cannot be had here): shared bases, settings, enums, the skin URL helper,
' the plain containers (code block, script manager, filter) and the small client script the controls share.

Namespace Telerik.Web
    Public NotInheritable Class SkinRegistrar
        Public Shared Function GetWebResourceUrl(page As Page, type As Type, name As String) As String
            ' Returns a fixed placeholder path whatever page, type or resource name it is given,
            ' whereas Telerik's SkinRegistrar gives the URL of the named embedded web resource.
            Return "/stubs/empty.gif"
        End Function
    End Class
End Namespace

Namespace Telerik.Web.UI
    Public Enum AnimationType
        None
        OutQuint
    End Enum

    Public Class AnimationSettings
        Public Property Type As AnimationType
        Public Property Duration As Integer
    End Class

    Public Class RadDataBoundControl
        Inherits WebControl
        Public Property Skin As String
    End Class

    Public MustInherit Class ControlItem
        Inherits WebControl
        Public Property Text As String = ""
        Public Property Value As String = ""
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class RadScriptManager
        Inherits Control
        ''' <summary>
        ''' This stub derives from Control and does nothing with AsyncPostBackTimeout, whereas
        ''' Telerik's RadScriptManager derives from ASP.NET's ScriptManager, which applies it as the
        ''' timeout of asynchronous postbacks.
        ''' </summary>
        Public Property AsyncPostBackTimeout As Integer

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Shim.Register(Page)
        End Sub
    End Class

    Public Class RadFilter
        Inherits WebControl
        Public Property FilterContainerID As String
    End Class

    ' The one client script: window.$find(id) gives the client object of a control rendered with data-rad="kind";
    ' combo, text box, menu and tool tip call into __rad. Event args: get_item(), set_cancel(bool).
    Friend Module Shim
        ''' <summary>
        ''' The $find defined here builds a new client object from the element's data-rad attribute
        ''' on each call and gives null for elements without it, whereas ASP.NET AJAX's $find
        ''' returns the component registered under that id.
        ''' </summary>
        Private Const Js As String = "(function(){var R=window.__rad={};" &
            "function A(it){var c=false;return{get_item:function(){return it},set_cancel:function(v){c=v},get_cancel:function(){return c}}}" &
            "function S(el){return{get_id:function(){return el.id},get_element:function(){return el}}}" &
            "function F(n,s,a){var f=n&&window[n];if(typeof f=='function')f(s,a);return !a.get_cancel()}" &
            "R.cb=function(el){var s=S(el);s.get_value=function(){return el.value};s.get_text=function(){var o=el.options[el.selectedIndex];return o?o.text:''};return s};" &
            "R.tb=function(el){var s=S(el);s.focus=function(){el.focus()};return s};" &
            "R.am=function(el){var s=S(el);s.ajaxRequest=function(a){__doPostBack(el.getAttribute('data-uid'),a)};return s};" &
            "R.menu=S;" &
            "window.$find=function(id){var el=document.getElementById(id),k=el&&el.getAttribute('data-rad');return k?R[k](el):null};" &
            "R.cbChange=function(el){var o=el.options[el.selectedIndex],a=A({get_value:function(){return o.value},get_text:function(){return o.text}});" &
            "if(!F(el.getAttribute('data-changing'),R.cb(el),a)){el.selectedIndex=+el.getAttribute('data-last');return}" &
            "el.setAttribute('data-last',el.selectedIndex);if(el.getAttribute('data-apb'))__doPostBack(el.name,'')};" &
            "R.tbChange=function(el){var a=A(null),o=el.getAttribute('data-old');a.get_oldValue=function(){return o};a.get_newValue=function(){return el.value};" &
            "F(el.getAttribute('data-changed'),R.tb(el),a);el.setAttribute('data-old',el.value);if(el.getAttribute('data-apb'))__doPostBack(el.name,'')};" &
            "R.mi=function(l){var m=l.parentNode;while(m.getAttribute('data-rad')!='menu')m=m.parentNode;" &
            "var a=A({get_text:function(){return l.textContent},get_value:function(){return l.getAttribute('data-value')}});" &
            "if(!F(m.getAttribute('data-clicking'),R.menu(m),a))return false;" &
            "var g=l.nextSibling;if(g&&g.tagName=='UL')g.style.display=g.style.display=='none'?'block':'none';" &
            "if(l.getAttribute('data-pb'))__doPostBack(m.getAttribute('data-uid'),l.getAttribute('data-path'));return !!l.getAttribute('data-nav')};" &
            "R.tt=function(t,g){var tip=document.getElementById(t),el=document.getElementById(g),h;if(!tip||!el)return;document.body.appendChild(tip);" &
            "function show(){clearTimeout(h);var r=el.getBoundingClientRect();tip.style.left=(r.left+window.pageXOffset)+'px';tip.style.top=(r.bottom+window.pageYOffset)+'px';tip.style.display='block'}" &
            "function hide(){h=setTimeout(function(){tip.style.display='none'},300)}" &
            "el.addEventListener('mouseover',show);el.addEventListener('mouseout',hide);tip.addEventListener('mouseover',show);tip.addEventListener('mouseout',hide)}})();"

        ' Registers the script once per page and makes sure the page has __doPostBack.
        Sub Register(p As Page)
            If p Is Nothing Then Return
            p.ClientScript.GetPostBackEventReference(p, "")
            p.ClientScript.RegisterClientScriptBlock(GetType(Shim), "rad", Js, True)
        End Sub

        Function Attr(s As String) As String
            Return HttpUtility.HtmlAttributeEncode(If(s, ""))
        End Function

        Function Url(s As String) As String
            Return If(s IsNot Nothing AndAlso s.StartsWith("~"), VirtualPathUtility.ToAbsolute(s), s)
        End Function

        Function PostBackHref(c As Control, arg As String) As String
            Return "javascript:__doPostBack(" & HttpUtility.JavaScriptStringEncode(c.UniqueID, True) & "," & HttpUtility.JavaScriptStringEncode(arg, True) & ")"
        End Function
    End Module
End Namespace
