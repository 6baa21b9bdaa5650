Imports System.Web


Public Class ErrorDetails
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Anyone not in the Superuser role is sent to the site root, and the redirect ends the
        ' request.
        If HttpContext.Current.User.IsInRole("Superuser") Then
        Else
            Response.Redirect("/")
        End If

    End Sub

    Private Sub Page_PreInit(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PreInit
        ' Lowercasing means differently cased host headers pass the same string.
        Page.MasterPageFile = Functions.SetMaster(Request.ServerVariables("HTTP_HOST").ToLower)
    End Sub
End Class
