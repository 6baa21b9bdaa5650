Imports System.Web
Imports System.Web.Security

Public Class Profile
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' This runs on every load, including postbacks. Any exception silently stops filling at
        ' that point, and the page shows whatever was already set. For example,
        ' Membership.GetUser() returns Nothing for an anonymous visitor.
        Try
            Dim userProfile As wProfile = wProfile.GetProfile(Membership.GetUser().UserName)
            lblUsername.Text = userProfile.UserName
            txtEmail.Text = Membership.GetUser().Email
            txtFirstName.Text = userProfile.ProfileInfo.FirstName
            txtSurname.Text = userProfile.ProfileInfo.LastName
            txtMobile.Text = userProfile.ProfileInfo.Mobile
            txtPhone.Text = userProfile.ProfileInfo.Telephone

            ' Which choices the list offers depends on the viewer's own role, not on the profile
            ' being shown.
            If HttpContext.Current.User.IsInRole("Administrator") Or _
                HttpContext.Current.User.IsInRole("Superuser") Then
                drpRoles.Items.Add("Administrator")
                drpRoles.Items.Add("Field Engineer")
                drpRoles.Items.Add("Engineer Team")
                drpRoles.Items.Add("Reseller")
            Else
                drpRoles.Items.Add("User")
            End If

            ' Only the first role returned is used. A user with no roles keeps the list's first
            ' item selected.
            Dim UserRoles() As String = Roles.GetRolesForUser(userProfile.UserName)
            If UserRoles.Length > 0 Then
                'a role that the list above leaves out is shown as well
                If drpRoles.Items.FindByValue(UserRoles(0)) Is Nothing Then drpRoles.Items.Add(UserRoles(0))
                drpRoles.SelectedValue = UserRoles(0)
            End If
            ' A salutation that matches no item makes SelectedValue throw. The empty Catch then
            ' swallows that exception.
            drpSalutation.SelectedValue = userProfile.ProfileInfo.Salutation

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Page_PreInit(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PreInit
        Page.MasterPageFile = Functions.SetMaster(Request.ServerVariables("HTTP_HOST").ToLower)
    End Sub


End Class
