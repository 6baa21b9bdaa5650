''' <summary>
''' Drives the Users administration page, Profile.aspx and the register page to check adding,
''' editing, searching and access to users. AddUser is the shared helper that the other test classes
''' also call. It fills the add form with a fixed profile and the password secret1, requires an
''' empty error label and returns the name, so callers sign the new user in with secret1. NewName
''' adds a random suffix so that names stay unique across tests. Results are read from rendered
''' label ids or from the selected options in the returned HTML.
''' </summary>
Public Class UsersTests

    Private Shared Function NewName(ByVal prefix As String) As String
        ' Eight hex characters from a new GUID follow the prefix.
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    'adds a user on the Users page of the signed-in administrator
    Friend Shared Function AddUser(ByVal admin As Browser, ByVal role As String, ByVal company As String, Optional ByVal name As String = Nothing) As String
        ' A name given by the caller is kept as is; otherwise a random one starting with u is
        ' used.
        name = If(name, NewName("u"))
        admin.Open("/Admin/Users.aspx")
        admin.Submit("txtAddUserName", name, "txtPassword", "secret1", "txtConfirmPassword", "secret1", "drpAddSalutation", "Dr",
                     "txtAddFirstName", "Ann", "txtAddSurname", "Lee", "txtAddPhone", "0123", "txtAddMobile", "0777",
                     "txtAddEmail", name & "@example.com", "drpAddRoles", role, "drpAddCompany", company, "Button1", "Add User")
        ' An empty error label means the form accepted the user; the email is built from the name,
        ' so it is unique as well.
        Assert.Equal("", admin.Text("ctl00_MainContent_lblAddErrors"))
        Return name
    End Function

    <Fact>
    Public Sub AdministratorAddsUserWhoSignsInAndSeesTheirProfile()
        Dim administrator As String = AddUser(Browser.SignedIn("admin", "Torroza1"), "Administrator", "1")
        ' The new Administrator of company 1 adds this user, which shows that an administrator can
        ' add users to its own company.
        Dim name As String = AddUser(Browser.SignedIn(administrator, "secret1"), "User", "1")
        Dim b As Browser = Browser.SignedIn(name, "secret1")
        b.Open("/Profile.aspx")
        Assert.Equal(name, b.Text("ctl00_MainContent_lblUsername"))
        Assert.Contains("value=""Ann""", b.Html)
        Assert.Contains("value=""Lee""", b.Html)
        Assert.Contains("value=""" & name & "@example.com""", b.Html)
        Assert.Matches("<option selected=""selected"" value=""Dr"">", b.Html)
        Assert.Matches("<option selected=""selected"" value=""User"">", b.Html)

        'a role that isn't offered to the user's own kind is still shown, and so is the salutation after it
        Dim engineer As Browser = Browser.SignedIn(AddUser(Browser.SignedIn("admin", "Torroza1"), "Field Engineer", "1"), "secret1")
        engineer.Open("/Profile.aspx")
        Assert.Matches("<option selected=""selected"" value=""Field Engineer"">", engineer.Html)
        Assert.Matches("<option selected=""selected"" value=""Dr"">", engineer.Html)
    End Sub

    <Fact>
    Public Sub AddingWithANewCompanyCreatesIt()
        Dim b As Browser = Browser.SignedIn("admin", "Torroza1")
        b.Open("/Admin/Users.aspx")
        ' Posting -1 back from drpAddCompany lets the form take a new company's name, phone and
        ' email instead of an existing company.
        b.Post(New Dictionary(Of String, String) From {{b.Field("drpAddCompany"), "-1"}}, b.Field("drpAddCompany"))
        Dim company As String = NewName("New Co ")
        Dim name As String = NewName("n")
        b.Submit("txtAddUserName", name, "txtPassword", "secret1", "txtConfirmPassword", "secret1", "txtAddEmail", name & "@example.com",
                 "drpAddRoles", "User", "txtAddCompanyName", company, "txtAddCompanyPhone", "0123", "txtAddCompanyEmail", "co@example.com", "Button1", "Add User")
        Assert.Equal("", b.Text("ctl00_MainContent_lblAddErrors"))
        ' The new company is expected with ParentCompanyID 1; a missing row gives a null that the
        ' next assertion rejects.
        Dim id As Object = Database.Execute("SELECT CompanyID FROM Company WHERE CompanyName = @p0 AND ParentCompanyID = 1", company)
        Assert.NotNull(id)
        b.Open("/Admin/Users.aspx?UserName=" & name)
        ' The user's edit page must have the newly created company selected.
        Assert.Matches("<option selected=""selected"" value=""" & CStr(id) & """>" & company & "</option>", b.Html)
    End Sub

    <Fact>
    Public Sub AddingShowsEachFault()
        Dim b As Browser = Browser.SignedIn("admin", "Torroza1")
        b.Open("/Admin/Users.aspx")
        ' One submission breaks six rules: an existing name, an email without @, mismatched
        ' passwords, a too-short password, an Administrator for company 0 and no company chosen.
        ' Every message must appear, so validation does not stop at the first fault.
        b.Submit("txtAddUserName", "admin", "txtPassword", "abc", "txtConfirmPassword", "abd", "txtAddEmail", "nobody",
                 "drpAddRoles", "Administrator", "drpAddCompany", "0", "Button1", "Add User")
        Dim errors As String = b.Text("ctl00_MainContent_lblAddErrors")
        For Each message As String In {"Username exists!", "User email address invalid", "Passwords do no match!", "Password must be at least 6 characters.",
                                       "Can only create Administrator accounts for your own company.", "Please select a company"}
            Assert.Contains(message, errors)
        Next
    End Sub

    <Fact>
    Public Sub EditingChangesDetailsRoleCompanyAndPassword()
        Dim admin As Browser = Browser.SignedIn("admin", "Torroza1")
        Dim name As String = AddUser(admin, "User", "1")
        Dim company As String = NewCompany()
        admin.Open("/Admin/Users.aspx?UserName=" & name)
        ' The role, company and password change in the same Update as the details.
        admin.Submit("txtEmail", "changed@example.com", "txtFirstName", "Bea", "txtSurname", "Ray", "drpRoles", "Field Engineer",
                     "drpCompany", company, "txtNewPassword", "newpass1", "txtConfirmNewPassword", "newpass1", "btnUpdate", "Update")
        Assert.Equal("", admin.Text("ctl00_MainContent_lblErrors"))
        admin.Open("/Admin/Users.aspx?UserName=" & name)
        Assert.Contains("value=""changed@example.com""", admin.Html)
        Assert.Contains("value=""Bea""", admin.Html)
        Assert.Contains("value=""Ray""", admin.Html)
        Assert.Matches("<option selected=""selected"" value=""Field Engineer"">", admin.Html)
        Assert.Matches("<option selected=""selected"" value=""" & company & """>", admin.Html)
        ' A successful sign-in with newpass1 confirms that the password was changed.
        Browser.SignedIn(name, "newpass1")
    End Sub

    'a new password the provider refuses leaves the old one; a user without a role (registered) gets the chosen one
    <Fact>
    Public Sub EditingKeepsThePasswordItCannotSetAndGivesARole()
        Dim admin As Browser = Browser.SignedIn("admin", "Torroza1")
        Dim name As String = AddUser(admin, "User", "1")
        admin.Open("/Admin/Users.aspx?UserName=" & name)
        ' abc is shorter than six characters, so the error message is expected.
        admin.Submit("txtNewPassword", "abc", "txtConfirmNewPassword", "abc", "btnUpdate", "Update")
        Assert.Contains("Password must be at least 6 characters.", admin.Text("ctl00_MainContent_lblErrors"))
        ' The old password still signs in.
        Browser.SignedIn(name, "secret1")

        Dim registered As String = NewName("r")
        Dim r As Browser = Browser.SignedIn("admin", "Torroza1")
        r.Open("/Account/Register.aspx")
        ' The account is created through Register.aspx rather than the Users page.
        r.Submit("UserName", registered, "Email", registered & "@example.com", "Password", "secret1", "ConfirmPassword", "secret1", "CreateUserButton", "Create User")
        admin.Open("/Admin/Users.aspx?UserName=" & registered)
        ' Only the role and company are submitted, and the update must report no errors.
        admin.Submit("drpRoles", "Field Engineer", "drpCompany", "1", "btnUpdate", "Update")
        Assert.Equal("", admin.Text("ctl00_MainContent_lblErrors"))
        admin.Open("/Admin/Users.aspx?UserName=" & registered)
        Assert.Matches("<option selected=""selected"" value=""Field Engineer"">", admin.Html)
    End Sub

    'an administrator finds and opens the users of their own companies only; a name with "&" opens from its link
    <Fact>
    Public Sub AdministratorFindsAndOpensOnlyTheirCompanysUsers()
        Dim super As Browser = Browser.SignedIn("admin", "Torroza1")
        Dim outside As String = AddUser(super, "User", NewCompany(0))
        ' The & in this name is HTML-encoded both in the list link text and in its href.
        Dim own As String = AddUser(super, "User", "1", NewName("Lee & Co "))
        Dim b As Browser = Browser.SignedIn(AddUser(super, "Administrator", "1"), "secret1")
        b.Open("/Admin/Users.aspx")
        ' The href is found by the encoded link text, with Regex.Escape keeping the name literal.
        Dim link As String = Regex.Match(b.Inner("ctl00_MainContent_lblUsers"), "<a href=""([^""]*)"">" & Regex.Escape(WebUtility.HtmlEncode(own)) & "</a>").Groups(1).Value
        ' Decoding turns &amp; back into & before the relative link is opened under /Admin/.
        b.Open("/Admin/" & WebUtility.HtmlDecode(link))
        Assert.Equal(own, b.Text("ctl00_MainContent_lblUsername"))
        b.Open("/Admin/Users.aspx")
        ' Searching for the exact outside name must not list that user.
        b.Post(New Dictionary(Of String, String) From {{b.Field("txtSearchUsers"), outside}}, b.Field("LinkButton1"))
        Assert.DoesNotContain(outside, b.Text("ctl00_MainContent_lblUsers"))
        b.Open("/Admin/Users.aspx?UserName=" & outside)
        ' Opening the outside user directly must not load them into the edit form.
        Assert.NotEqual(outside, b.Text("ctl00_MainContent_lblUsername"))
    End Sub

    <Fact>
    Public Sub SearchAndCompanyFilterListTheRightUsers()
        Dim admin As Browser = Browser.SignedIn("admin", "Torroza1")
        Dim company As String = NewCompany()
        Dim inCompany As String = AddUser(admin, "User", company)
        Dim other As String = AddUser(admin, "User", "1")
        admin.Open("/Admin/Users.aspx")
        ' The company filter posts back from drpFilterCompany.
        admin.Post(New Dictionary(Of String, String) From {{admin.Field("drpFilterCompany"), company}}, admin.Field("drpFilterCompany"))
        Assert.Contains(">" & inCompany & "<", admin.Html)
        Assert.DoesNotContain(">" & other & "<", admin.Html)
        admin.Open("/Admin/Users.aspx")
        ' Substring(2) drops the u and the first hex character, so finding the user proves a
        ' partial name is enough.
        admin.Post(New Dictionary(Of String, String) From {{admin.Field("txtSearchUsers"), other.Substring(2)}}, admin.Field("LinkButton1"))
        Assert.Contains(">" & other & "<", admin.Html)
        ' The other company's user is absent from the search result list.
        Assert.DoesNotContain(inCompany, admin.Text("ctl00_MainContent_lblUsers"))
    End Sub

    <Fact>
    Public Sub PlainUserIsSentHome()
        Dim name As String = AddUser(Browser.SignedIn("admin", "Torroza1"), "User", "1")
        Dim b As Browser = Browser.SignedIn(name, "secret1")
        b.Open("/Admin/Users.aspx")
        ' Only the path is compared, so any host or query passes; a plain user lands on the root.
        Assert.Equal("/", New Uri(b.Url).AbsolutePath)
    End Sub

End Class
