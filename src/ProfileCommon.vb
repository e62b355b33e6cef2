' The site's own profile class, the type of a page's Profile property; nothing reads a profile property.
Public Class ProfileCommon
    Inherits ProfileBase
End Class
