Imports System.Web
Imports System.Web.Security
Imports System.Web.UI.WebControls
Public Class Users
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Filled in Page_Load with the signed-in user's profile, and only for Administrator or
    ''' Superuser accounts. Page_Load runs before any click handler, so the handlers below can read
    ''' it for the own-company checks and as the last argument to the company insert.
    ''' </summary>
    Private CurrentUserDetails As wProfile
    Private Sub Page_PreInit(sender As Object, e As System.EventArgs) Handles Me.PreInit

        ' The master page is picked from the lower-cased request host name, so one page can render
        ' under different masters depending on the site address used.
        Page.MasterPageFile = Functions.SetMaster(Request.ServerVariables("HTTP_HOST").ToLower)

    End Sub
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Only these two roles may use the page. Any other user is sent to the site root, and
        ' Response.Redirect ends the request by default, so the rest of Page_Load does not run for
        ' them.
        If HttpContext.Current.User.IsInRole("Administrator") Or HttpContext.Current.User.IsInRole("Superuser") Then

            CurrentUserDetails = wProfile.GetProfile(HttpContext.Current.User.Identity.Name)

        Else

            Response.Redirect("/")

        End If

        ' The user list is rebuilt from scratch on every request. It is not kept from the previous
        ' postback.
        lblUsers.Text = ""

        ' An empty list means the three company drop-downs have not been filled yet. On postbacks
        ' they are restored from view state and keep their selections, so this block runs once per
        ' visit.
        If drpCompany.Items.Count = 0 Then

            Dim defaultItem, newcompanyItem As ListItem

            ' This one ListItem object is added to all three lists, giving each a leading "Please
            ' Select" entry with value 0. Later code treats value 0 as "no company chosen".
            defaultItem = New ListItem("Please Select", 0)

            drpCompany.Items.Add(defaultItem)
            drpFilterCompany.Items.Add(defaultItem)
            drpAddCompany.Items.Add(defaultItem)

            Dim tbl As New DataSet1TableAdapters.CompanyTableAdapter
            Dim CompanyDetails As New DataSet1.CompanyDataTable

            ' A Superuser gets every company. An Administrator gets only the companies that
            ' GetAllowedByCompanyID returns for their own CompanyID.
            If HttpContext.Current.User.IsInRole("Superuser") Then

                CompanyDetails = tbl.GetData

            Else

                CompanyDetails = tbl.GetAllowedByCompanyID(CurrentUserDetails.ProfileInfo.CompanyID)

            End If


            For Each my_row As DataSet1.CompanyRow In CompanyDetails

                ' The company ID is the item value, so SelectedValue comparisons elsewhere compare
                ' it with profile CompanyIDs.
                Dim SiteItem As New ListItem(my_row.CompanyName, my_row.CompanyID)
                drpCompany.Items.Add(SiteItem)
                drpFilterCompany.Items.Add(New ListItem(my_row.CompanyName, my_row.CompanyID))
                drpAddCompany.Items.Add(New ListItem(my_row.CompanyName, my_row.CompanyID))

            Next

            ' Value -1 is the marker for "create a new company". It is added to the edit and add
            ' lists but not to the filter list. Choosing it in either list shows that list's
            ' company detail panel, and the save handlers insert a company.
            newcompanyItem = New ListItem("New Company", -1)
            drpCompany.Items.Add(newcompanyItem)
            drpAddCompany.Items.Add(newcompanyItem)

        End If

        ' Every membership user is loaded and one profile lookup is made per user, so the cost of
        ' each page load grows with the number of users.
        Dim UserCollection As MembershipUserCollection = Membership.GetAllUsers()

        For Each UserRow As MembershipUser In UserCollection

            Dim profile As wProfile = wProfile.GetProfile(UserRow.UserName)

            ' A filter value above 0 lists only users whose CompanyID equals it exactly. Otherwise
            ' the user is listed when their CompanyID matches any value in drpCompany.
            If drpFilterCompany.SelectedValue > 0 Then

                If profile.ProfileInfo.CompanyID = drpFilterCompany.SelectedValue Then

                    lblUsers.Text = lblUsers.Text & "<a href=""Users.aspx?UserName=" & HttpUtility.UrlEncode(UserRow.UserName) & """>" & HttpUtility.HtmlEncode(UserRow.UserName) & "</a><br />"

                End If

            Else
                ' The list being scanned includes "Please Select" (0) and "New Company" (-1). For
                ' example, a user with CompanyID 0 matches the first entry and is listed, while a
                ' user of a company the admin may not see matches nothing and is hidden.
                For Each option_item As ListItem In drpCompany.Items

                    If profile.ProfileInfo.CompanyID = option_item.Value Then

                        lblUsers.Text = lblUsers.Text & "<a href=""Users.aspx?UserName=" & HttpUtility.UrlEncode(UserRow.UserName) & """>" & HttpUtility.HtmlEncode(UserRow.UserName) & "</a><br />"

                    End If


                Next
            End If
        Next


        ' The role lists are filled once, like the company lists. Only Superusers are offered the
        ' Superuser role.
        If drpRoles.Items.Count = 0 Then

            If HttpContext.Current.User.IsInRole("Superuser") Then

                drpRoles.Items.Add("Superuser")
                drpAddRoles.Items.Add("Superuser")

            End If

            If HttpContext.Current.User.IsInRole("Administrator") Or HttpContext.Current.User.IsInRole("Superuser") Then

                drpRoles.Items.Add("Administrator")
                drpRoles.Items.Add("Field Engineer")
                drpRoles.Items.Add("Engineer Team")
                drpRoles.Items.Add("Reseller")
                drpRoles.Items.Add("User")

                drpAddRoles.Items.Add("Administrator")
                drpAddRoles.Items.Add("Field Engineer")
                drpAddRoles.Items.Add("Engineer Team")
                drpAddRoles.Items.Add("Reseller")
                drpAddRoles.Items.Add("User")

            Else

                drpRoles.Items.Add("User")
                drpAddRoles.Items.Add("User")

            End If

        End If


        ' With no UserName in the query string the add-user panel is shown. With a UserName, the
        ' edit panel is shown for that user.
        If Request.QueryString("UserName") = "" Then

            pnlAddUser.Visible = True
            pnlEditUser.Visible = False


        Else

            pnlAddUser.Visible = False
            pnlEditUser.Visible = True


            Try

                ' The fields are loaded only while the user name label is still empty. The label
                ' keeps its text across postbacks, so later postbacks (such as pressing Update)
                ' keep the admin's edits instead of reloading the stored values.
                If lblUsername.Text = "" Then

                    Dim CurrentUser As wProfile = wProfile.GetProfile(Request.QueryString("UserName"))

                    'only a user of the companies listed
                    If drpCompany.Items.FindByValue(CurrentUser.ProfileInfo.CompanyID) Is Nothing Then
                        ' A user whose company is not in the admin's company list cannot be
                        ' opened. The admin is sent back to the plain list instead.
                        Response.Redirect("Users.aspx")
                    End If

                    lblUsername.Text = CurrentUser.UserName
                    txtEmail.Text = Membership.GetUser(Request.QueryString("UserName")).Email
                    ' Opening a user for editing also unlocks that membership account.
                    Membership.GetUser(Request.QueryString("UserName")).UnlockUser()
                    txtFirstName.Text = CurrentUser.ProfileInfo.FirstName
                    txtSurname.Text = CurrentUser.ProfileInfo.LastName
                    txtMobile.Text = CurrentUser.ProfileInfo.Mobile
                    txtPhone.Text = CurrentUser.ProfileInfo.Telephone

                    ' A non-Superuser's role list has no "Superuser" entry, so such a target is
                    ' shown as Administrator rather than setting a value the list lacks.
                    If Roles.IsUserInRole(CurrentUser.UserName, "Superuser") And HttpContext.Current.User.IsInRole("Superuser") = False Then

                        drpRoles.SelectedValue = "Administrator"

                    Else

                        Try
                            ' The first role returned is selected. If the user has no roles, or
                            ' that role is not in the list, the call throws and the selection
                            ' falls back to "User".
                            drpRoles.SelectedValue = Roles.GetRolesForUser(CurrentUser.UserName)(0).ToString
                        Catch ex As Exception

                            drpRoles.SelectedValue = "User"

                        End Try

                    End If

                    ' A CompanyID of 0 or less leaves "Please Select" chosen.
                    If CurrentUser.ProfileInfo.CompanyID > 0 Then

                        drpCompany.SelectedValue = CurrentUser.ProfileInfo.CompanyID

                    Else

                    End If

                    drpSalutation.SelectedValue = CurrentUser.ProfileInfo.Salutation

                End If

            Catch ex As Exception

            End Try

        End If


    End Sub

    Protected Sub LinkButton1_Click(sender As Object, e As EventArgs) Handles LinkButton1.Click

        ' FindUsers replaces the list that Page_Load built, because control events run after Load.
        FindUsers()

    End Sub

    Protected Sub txtSearchUsers_TextChanged(sender As Object, e As EventArgs) Handles txtSearchUsers.TextChanged

        FindUsers()

    End Sub

    Private Sub FindUsers()

        lblUsers.Text = ""

        ' The search text is wrapped in % wildcards so the provider's name match covers names that
        ' contain the text anywhere.
        Dim UserCollection As MembershipUserCollection = Membership.FindUsersByName("%" & txtSearchUsers.Text & "%")
        For Each UserRow As MembershipUser In UserCollection

            'only users of the companies listed
            If drpCompany.Items.FindByValue(wProfile.GetProfile(UserRow.UserName).ProfileInfo.CompanyID) IsNot Nothing Then
                lblUsers.Text = lblUsers.Text & "<a href=""Users.aspx?UserName=" & HttpUtility.UrlEncode(UserRow.UserName) & """>" & HttpUtility.HtmlEncode(UserRow.UserName) & "</a><br />"
            End If

        Next

    End Sub


    Protected Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click

        ' Every check below runs even after an earlier one fails, so lblErrors collects every
        ' message before anything is saved.
        Dim ValidEntry As Boolean = True
        lblErrors.Text = ""

        ' The company name, email and phone are checked only when "New Company" (-1) is selected.
        If drpCompany.SelectedValue = -1 Then

            If txtCompanyName.Text.Replace(" ", "") = "" Then

                lblErrors.Text = lblErrors.Text & "Please enter a company name!<br />"
                ValidEntry = False

            Else

                Try

                    For Each SiteItem As ListItem In drpCompany.Items

                        ' The comparison is exact and case-sensitive against every item text. That
                        ' includes "Please Select" and "New Company", so those two texts are also
                        ' rejected as names.
                        If txtCompanyName.Text = SiteItem.Text Then

                            lblErrors.Text = lblErrors.Text & "Company Name Already Exists!<br />"
                            ValidEntry = False

                        End If

                    Next

                Catch ex As Exception


                End Try

                ' An email passes when it contains both "@" and "." and is not all spaces. For
                ' example, "a@b" fails for lack of a dot.
                If txtCompanyEmail.Text.Contains("@") = False Or txtCompanyEmail.Text.Contains(".") = False Or txtCompanyEmail.Text.Replace(" ", "") = "" Then

                    lblErrors.Text = lblErrors.Text & "Company email address invalid<br />"
                    ValidEntry = False

                End If

                If txtCompanyPhone.Text.Replace(" ", "") = "" Then

                    lblErrors.Text = lblErrors.Text & "Please enter a company phone number.<br />"

                    ValidEntry = False

                End If

            End If

        End If


        ' For Administrator or Superuser, a company matching the editor's own CompanyID passes.
        ' Only Superuser with a different company adds an error. Administrator with a different
        ' company is accepted.
        If drpRoles.SelectedValue = "Administrator" Or drpRoles.SelectedValue = "Superuser" Then
            If drpCompany.SelectedValue = CurrentUserDetails.ProfileInfo.CompanyID Then

            Else

                If drpRoles.SelectedValue = "Superuser" Then
                    ValidEntry = False
                    lblErrors.Text = lblErrors.Text & "Can only create Administrator accounts for your own company.<br />"

                Else

                End If

            End If
        End If

        If txtEmail.Text.Contains("@") = False Or txtEmail.Text.Contains(".") = False Or txtEmail.Text.Replace(" ", "") = "" Then

            lblErrors.Text = lblErrors.Text & "User email address invalid<br />"
            ValidEntry = False

        End If


        If drpCompany.SelectedValue = 0 Then

            lblErrors.Text = lblErrors.Text & "Please select a company<br />"
            ValidEntry = False

        End If


        ' A blank new password means the password is left unchanged. Otherwise the length is
        ' checked against the provider's minimum first, and then the confirmation must match.
        If txtNewPassword.Text = "" Then

        ElseIf txtNewPassword.Text.Length < Membership.MinRequiredPasswordLength Then

            lblErrors.Text = lblErrors.Text & "Password must be at least " & Membership.MinRequiredPasswordLength & " characters.<br />"
            ValidEntry = False

        ElseIf txtNewPassword.Text = txtConfirmNewPassword.Text Then

        Else

            lblErrors.Text = lblErrors.Text & "New Passwords do not match!<br />"
            ValidEntry = False

        End If

        If ValidEntry = True Then

            Dim CurrentUser As MembershipUser = Membership.GetUser(lblUsername.Text)
            Dim CurrentProfile As wProfile = wProfile.GetProfile(lblUsername.Text)

            If txtNewPassword.Text = "" Then

            Else

                ' ResetPassword returns a generated password, which then serves as the old
                ' password that ChangePassword needs, so the admin never has to know the user's
                ' current password.
                CurrentUser.ChangePassword(CurrentUser.ResetPassword, txtNewPassword.Text)

            End If
            Dim NewCompany As Integer

            If drpCompany.SelectedValue = -1 Then

                Try

                    Dim tbl As New DataSet1TableAdapters.CompanyTableAdapter

                    ' The new company records the edited user's name and the editor's CompanyID
                    ' alongside the entered details.
                    tbl.Insert(txtCompanyName.Text, txtAddress1.Text, txtAddress2.Text, txtAddress3.Text, txtTown.Text, txtCounty.Text, txtPostCode.Text, txtCompanyPhone.Text, txtCompanyEmail.Text, lblUsername.Text, CurrentUserDetails.ProfileInfo.CompanyID)

                    Dim CompanyDetails As New DataSet1.CompanyDataTable

                    ' The new company's ID is recovered by looking it up by name after the insert.
                    ' If several rows share the name, the loop leaves NewCompany at the last row's
                    ' ID.
                    CompanyDetails = tbl.GetDataByCompanyName(txtCompanyName.Text)

                    For Each my_row As DataSet1.CompanyRow In CompanyDetails

                        NewCompany = my_row.CompanyID

                    Next

                Catch ex As Exception

                    lblErrors.Text = lblErrors.Text & "Company could not be added.<br />"
                    ' A failed insert stops the save here with the error shown. The membership and
                    ' profile updates below are not made.
                    Exit Sub

                End Try


            End If

            ' Apostrophes in the email are stored as backticks.
            CurrentUser.Email = txtEmail.Text.Replace("'", "`")
            Membership.UpdateUser(CurrentUser)

            CurrentProfile.ProfileInfo.FirstName = txtFirstName.Text
            CurrentProfile.ProfileInfo.LastName = txtSurname.Text
            CurrentProfile.ProfileInfo.Mobile = txtMobile.Text
            CurrentProfile.ProfileInfo.Telephone = txtPhone.Text
            CurrentProfile.ProfileInfo.Salutation = drpSalutation.SelectedValue

            ' Validation has already rejected 0, so the company is either an existing positive ID
            ' or the one just inserted.
            If drpCompany.SelectedValue > 0 Then

                CurrentProfile.ProfileInfo.CompanyID = drpCompany.SelectedValue

            ElseIf drpCompany.SelectedValue = -1 Then

                CurrentProfile.ProfileInfo.CompanyID = NewCompany

            End If

            CurrentProfile.Save()


            ' A Superuser's roles are left untouched. Any other user loses all current roles and
            ' gets only the selected one, so each such user ends up with exactly one role.
            If Roles.IsUserInRole(lblUsername.Text, "Superuser") Then

            Else

                ' The Try lets a user with no roles still receive the new role, even if
                ' RemoveUserFromRoles rejects the empty role list.
                Try
                    Roles.RemoveUserFromRoles(lblUsername.Text, Roles.GetRolesForUser(lblUsername.Text))
                Catch ex As Exception

                End Try

                Roles.AddUserToRole(lblUsername.Text, drpRoles.SelectedValue)

            End If

            ' The redirect drops the UserName query string, so the page returns to add mode with a
            ' fresh user list.
            Response.Redirect("Users.aspx")

        End If

    End Sub

    Protected Sub drpCompany_SelectedIndexChanged(sender As Object, e As EventArgs) Handles drpCompany.SelectedIndexChanged

        ' Choosing "New Company" (-1) shows the company detail fields used by btnUpdate_Click. Any
        ' other choice hides them.
        If drpCompany.SelectedValue = -1 Then

            pnlCompanyDetails.Visible = True

        Else

            pnlCompanyDetails.Visible = False

        End If


    End Sub

    Protected Sub drpAddCompany_SelectedIndexChanged(sender As Object, e As EventArgs) Handles drpAddCompany.SelectedIndexChanged

        If drpAddCompany.SelectedValue = -1 Then

            pnlAddAddCompany.Visible = True

        Else

            pnlAddAddCompany.Visible = False

        End If

    End Sub


    Protected Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim ValidEntry As Boolean = True
        lblAddErrors.Text = ""

        ' GetUser returns Nothing when the name is free. Any existing user blocks the add.
        Dim CurrentUser As MembershipUser = Membership.GetUser(txtAddUserName.Text)

        If CurrentUser Is Nothing Then

            'New User :)

        Else

            lblAddErrors.Text = lblAddErrors.Text & "Username exists!<br />"
            ValidEntry = False

        End If

        If drpAddCompany.SelectedValue = -1 Then

            If txtAddCompanyName.Text.Replace(" ", "") = "" Then

                lblAddErrors.Text = lblAddErrors.Text & "Please enter a company name!<br />"
                ValidEntry = False

            Else

                Try

                    For Each SiteItem As ListItem In drpAddCompany.Items

                        If txtAddCompanyName.Text = SiteItem.Text Then

                            lblAddErrors.Text = lblAddErrors.Text & "Company Name Already Exists!<br />"
                            ValidEntry = False

                        End If

                    Next

                Catch ex As Exception


                End Try

                If txtAddCompanyEmail.Text.Contains("@") = False Or txtAddCompanyEmail.Text.Contains(".") = False Or txtAddCompanyEmail.Text.Replace(" ", "") = "" Then

                    lblAddErrors.Text = lblAddErrors.Text & "Company email address invalid<br />"
                    ValidEntry = False

                End If

                If txtAddCompanyPhone.Text.Replace(" ", "") = "" Then

                    lblAddErrors.Text = lblAddErrors.Text & "Please enter a company phone number.<br />"

                    ValidEntry = False

                End If

            End If

        End If


        If txtAddEmail.Text.Contains("@") = False Or txtAddEmail.Text.Contains(".") = False Or txtAddEmail.Text.Replace(" ", "") = "" Then

            lblAddErrors.Text = lblAddErrors.Text & "User email address invalid<br />"
            ValidEntry = False

        End If
        If txtPassword.Text = txtConfirmPassword.Text Then

        Else

            lblAddErrors.Text = lblAddErrors.Text & "Passwords do no match!<br />"
            ValidEntry = False

        End If

        ' The add form uses a fixed minimum of 6 characters, while the update form reads the
        ' provider's minimum length.
        If txtPassword.Text.Length < 6 Then

            lblAddErrors.Text = lblAddErrors.Text & "Password must be at least 6 characters."
            ValidEntry = False

        End If

        ' Unlike the update form, adding either an Administrator or a Superuser requires the
        ' selected company to equal the creator's own CompanyID.
        If drpAddRoles.SelectedValue = "Administrator" Or drpAddRoles.SelectedValue = "Superuser" Then
            If drpAddCompany.SelectedValue = CurrentUserDetails.ProfileInfo.CompanyID Then

            Else


                ValidEntry = False
                lblAddErrors.Text = lblAddErrors.Text & "Can only create Administrator accounts for your own company.<br />"

            End If
        End If

        If drpAddCompany.SelectedValue = 0 Then

            lblAddErrors.Text = lblAddErrors.Text & "Please select a company<br />"
            ValidEntry = False

        End If

        If ValidEntry = True Then

            Dim NewCompany As Integer

            If drpAddCompany.SelectedValue = -1 Then

                Try

                    Dim tbl As New DataSet1TableAdapters.CompanyTableAdapter

                    tbl.Insert(txtAddCompanyName.Text, txtAddAddress1.Text, txtAddAddress2.Text, txtAddAddress3.Text, txtAddTown.Text, txtAddCounty.Text, txtAddPostCode.Text, txtAddCompanyPhone.Text, txtAddCompanyEmail.Text, txtAddUserName.Text, CurrentUserDetails.ProfileInfo.CompanyID)

                    Dim CompanyDetails As New DataSet1.CompanyDataTable

                    CompanyDetails = tbl.GetDataByCompanyName(txtAddCompanyName.Text)

                    For Each my_row As DataSet1.CompanyRow In CompanyDetails

                        NewCompany = my_row.CompanyID

                    Next

                Catch ex As Exception

                    lblAddErrors.Text = lblAddErrors.Text & "Company could not be added.<br />"
                    Exit Sub

                End Try


            End If


            ' The membership user is created first, so the profile fetched next belongs to the new
            ' account. Its fields are then set and saved before the role is assigned.
            Membership.CreateUser(txtAddUserName.Text, txtPassword.Text, txtAddEmail.Text)

            Dim CurrentProfile As wProfile = wProfile.GetProfile(txtAddUserName.Text)

            CurrentProfile.ProfileInfo.FirstName = txtAddFirstName.Text
            CurrentProfile.ProfileInfo.LastName = txtAddSurname.Text
            CurrentProfile.ProfileInfo.Mobile = txtAddMobile.Text
            CurrentProfile.ProfileInfo.Telephone = txtAddPhone.Text
            CurrentProfile.ProfileInfo.Salutation = drpAddSalutation.SelectedValue

            If drpAddCompany.SelectedValue > 0 Then

                CurrentProfile.ProfileInfo.CompanyID = drpAddCompany.SelectedValue

            ElseIf drpAddCompany.SelectedValue = -1 Then

                CurrentProfile.ProfileInfo.CompanyID = NewCompany

            End If

            CurrentProfile.Save()

            ' The new user gets exactly the one role chosen in drpAddRoles.
            Roles.AddUserToRole(txtAddUserName.Text, drpAddRoles.SelectedValue)

            Response.Redirect("Users.aspx")

        End If

    End Sub

End Class
