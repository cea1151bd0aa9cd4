' Stand-in for the program's sign-in: it puts the request's UserName and Designation
' into the session, as the sign-in does, and opens the CRM. No password, no user list.
Public Class Login
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Session("UserName") = Request("UserName")
        Session("Designation") = Request("Designation")
        Response.Redirect("~/CRM/Default.aspx")
    End Sub
End Class
