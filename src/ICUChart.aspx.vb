Imports System.Web.Services

Partial Class NS_ICUChart
    Inherits System.Web.UI.Page

End Class
