' Page that calls LoadPreviousVisits when loaded, and gives typed access to the context's profile
' and application object.
Imports Cylaza.Sysatro.CAS.Domain
Imports Cylaza.Sysatro.CAS.Core

Partial Class EMR_DentalOrderingSummary
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' CType throws if the context's profile is not a DefaultProfile.
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Postbacks skip this, so the call runs only on a fresh, non-postback request.
        If (Not IsPostBack) Then
            LoadPreviousVisits()
        End If

    End Sub

End Class
