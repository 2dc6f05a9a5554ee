' Puts the server's current local date in a label on every page load, formatted with invariant
' culture so month names ignore the server locale.
Imports System.Globalization

Partial Public Class SaleReports_SaleReportRealTime
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Dim InvC As CultureInfo = CultureInfo.InvariantCulture

    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.GlobalParam
        Get
            ' DirectCast throws if the running application object is not a GlobalParam.
            Return DirectCast(Context.ApplicationInstance, ASP.GlobalParam)
        End Get
    End Property


    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The format's leading space stays in the label text, before the two-digit day.
        lbDateTime.Text = Date.Now.ToString(" dd MMMM yyyy", InvC)

    End Sub

End Class
