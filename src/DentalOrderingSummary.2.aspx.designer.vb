Option Strict On
Option Explicit On


Partial Public Class EMR_DentalOrderingSummary
    Inherits System.Web.UI.Page

End Class
