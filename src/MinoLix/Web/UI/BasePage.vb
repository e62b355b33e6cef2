Namespace MinoLix.Web.UI
    ' The site's own base page, from which its pages inherit.
    Public Class BasePage
        Inherits Page
    End Class
End Namespace
