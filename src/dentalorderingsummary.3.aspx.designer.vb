Partial Public Class EMR_DentalOrderingSummary
    Inherits System.Web.UI.Page

End Class
