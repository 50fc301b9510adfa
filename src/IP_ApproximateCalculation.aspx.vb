Partial Class IP_ApproximateCalculation
    Inherits System.Web.UI.Page

End Class
