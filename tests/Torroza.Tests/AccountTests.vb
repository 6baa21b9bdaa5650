''' <summary>
''' Drives the running site over HTTP through Browser to check sign-in behaviour: an anonymous
''' visitor is redirected to the login page, the admin sees the admin menu items, a wrong password
''' neither signs in nor opens protected pages, a new registration signs its user in and follows
''' ReturnUrl, and the password-changed page shows its confirmation.
''' </summary>
Public Class AccountTests

    <Fact>
    Public Sub VisitorIsSentToSignInPageInsideTheMaster()
        Dim b As New Browser
        b.Open("/")
        ' Browser follows each 302 itself, so Url is the page at the end of the redirect chain,
        ' not "/".
        Assert.EndsWith("/Account/Login.aspx", b.Url)
        Assert.Contains("LoginUser$UserName", b.Html)
        Assert.Contains(">Home</a>", b.Html)
        Assert.DoesNotContain(">Admin</a>", b.Html)
        Assert.DoesNotContain(">Hardware Overview</a>", b.Html)
    End Sub

    <Fact>
    Public Sub SuperuserSignsInAndSeesAdminMenu()
        Dim b As Browser = Browser.SignedIn("admin", "Torroza1")
        b.Open("/Profile.aspx")
        Assert.Contains(">Admin</a>", b.Html)
        Assert.Contains(">Hardware Overview</a>", b.Html)
        Assert.Equal("admin", b.Text("ctl00_MainContent_lblUsername"))
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Dim b As New Browser
        b.Open("/Account/Login.aspx")
        b.Submit("UserName", "admin", "Password", "wrong-password", "LoginButton", "Log In")
        Assert.EndsWith("/Account/Login.aspx", b.Url)
        Assert.Contains("Your login attempt was not successful", b.Html)
        ' Opening a protected page afterwards proves that the refused attempt left no sign-in
        ' cookie behind.
        b.Open("/Profile.aspx")
        Assert.EndsWith("/Account/Login.aspx", b.Url)
    End Sub

    <Fact>
    Public Sub RegisteredUserIsSignedInAtOnceAndSentOnToReturnUrl()
        ' Eight hex digits from a new GUID give a fresh user name each run, so registration never
        ' meets a name left in the database file by an earlier run.
        Dim name As String = "reg" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim b As Browser = Browser.SignedIn("admin", "Torroza1")
        b.Open("/Account/Register.aspx?ReturnUrl=%2fProfile.aspx")
        b.Submit("UserName", name, "Email", name & "@example.com", "Password", "secret1", "ConfirmPassword", "secret1", "CreateUserButton", "Create User")
        Assert.EndsWith("/Profile.aspx", b.Url)
        Assert.Equal(name, b.Text("ctl00_MainContent_lblUsername"))
        Assert.Contains(name & "@example.com", b.Html)
        ' SignedIn asserts that the login ends on Default.aspx, so this line fails unless the new
        ' account's password works.
        Browser.SignedIn(name, "secret1")
    End Sub

    <Fact>
    Public Sub PasswordChangedPageConfirms()
        Dim b As Browser = Browser.SignedIn("admin", "Torroza1")
        b.Open("/Account/ChangePasswordSuccess.aspx")
        Assert.Contains("Your password has been changed successfully.", b.Html)
    End Sub

End Class
