' Sets the page title on load by joining the configured site name with a fixed suffix.
Imports System.Configuration

Partial Class Obsalia_FAQ
    Inherits MinoLix.Web.UI.BasePage
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Obsalia_FAQ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' No separator is added, so any spacing must come from the WebSiteName setting.
        Page.Title = ConfigurationManager.AppSettings("WebSiteName") + "Frequently Asked Questions"
    End Sub
End Class
