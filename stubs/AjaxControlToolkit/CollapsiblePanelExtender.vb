' Stand-in for AjaxControlToolkit's CollapsiblePanelExtender: the toolkit is not served here.
' It renders nothing in place and emits the script that collapses and expands its target panel in the browser.
Public Class CollapsiblePanelExtender
    Inherits Control

    Private Const ToggleScript As String =
        "function collapsiblePanel(t,ex,co,img,ci,ei,c,sp){" &
        "var p=document.getElementById(t),i=document.getElementById(img);" &
        "function set(v){c=v;p.style.display=v?'none':'';if(i)i.src=v?ci:ei;}" &
        "function on(id,f){var el=document.getElementById(id);if(el)el.addEventListener('click',function(e){f();if(sp)e.preventDefault();});}" &
        "set(c);if(ex==co)on(ex,function(){set(!c);});else{on(ex,function(){set(false);});on(co,function(){set(true);});}}"

    Public Property TargetControlID As String
    Public Property ExpandControlID As String
    Public Property CollapseControlID As String
    Public Property ImageControlID As String
    Public Property CollapsedImage As String
    Public Property ExpandedImage As String
    Public Property Collapsed As Boolean
    Public Property SuppressPostBack As Boolean

    ''' <summary>
    ''' Unlike the toolkit's extender, which needs a ScriptManager on the page and animates the
    ''' panel's size, this stub only registers plain page scripts and shows or hides the panel at
    ''' once.
    ''' </summary>
    Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
        MyBase.OnPreRender(e)
        Dim args = String.Join(",", {ClientIdOf(TargetControlID), ClientIdOf(ExpandControlID), ClientIdOf(CollapseControlID),
                                     ClientIdOf(ImageControlID), Quoted(ResolveUrl(CollapsedImage)), Quoted(ResolveUrl(ExpandedImage)),
                                     Collapsed.ToString().ToLowerInvariant(), SuppressPostBack.ToString().ToLowerInvariant()})
        Page.ClientScript.RegisterClientScriptBlock(GetType(CollapsiblePanelExtender), "collapsiblePanel", ToggleScript, True)
        Page.ClientScript.RegisterStartupScript(GetType(CollapsiblePanelExtender), ClientID, "collapsiblePanel(" & args & ");", True)
    End Sub

    Private Function ClientIdOf(ByVal id As String) As String
        Return Quoted(NamingContainer.FindControl(id).ClientID)
    End Function

    Private Shared Function Quoted(ByVal text As String) As String
        Return HttpUtility.JavaScriptStringEncode(text, True)
    End Function
End Class
