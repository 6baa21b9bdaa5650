' Tailors the navigation menu per request: only Administrator or Superuser users keep the Admin
' item, and users with an empty identity name lose Hardware Overview and are redirected to login.
Imports System.Web.Mail

Public Class Torroza
    Inherits System.Web.UI.MasterPage

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If HttpContext.Current.User.IsInRole("Administrator") Or HttpContext.Current.User.IsInRole("Superuser") Then
            NavigationMenu.FindItem("Admin").Enabled = True
        Else
            NavigationMenu.Items.Remove(NavigationMenu.FindItem("Admin"))
        End If

        'hide menu if not logged in
        If HttpContext.Current.User.Identity.Name = "" Then
            NavigationMenu.Items.Remove(NavigationMenu.FindItem("Hardware Overview"))
            ' Substring check on the whole URL, so the login page itself is exempt from the
            ' redirect and doesn't loop.
            If Request.Url.ToString.Contains("/Login.aspx") Then
                'no need to redirect anywhere
            Else
                Response.Redirect("/Account/Login.aspx")
            End If
        End If
    End Sub

    Private Sub Page_Init(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Init

    End Sub
End Class
