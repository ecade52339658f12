Imports Telerik.Web.UI

Partial Class _default
    Inherits System.Web.UI.Page

End Class
