''' <summary>
''' Web Forms page class that adds nothing to System.Web.UI.Page.
''' </summary>
Public Class ATSLogins
    Inherits System.Web.UI.Page

End Class
