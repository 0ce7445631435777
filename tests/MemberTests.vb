''' <summary>
''' Exercises the web site's membership pages through Browser, posting each form as a user would.
''' Register creates a member with the password secret1 and an optional ReturnUrl, and LogIn signs
''' in through Login.aspx. SignedIn judges sign-in by whether ChangePassword.aspx keeps the browser
''' on that path.
''' </summary>
Public Class MemberTests
    Private Shared Function Register(user As String, Optional returnUrl As String = "") As Browser
        Dim site As New Browser()
        site.Open("Register.aspx?ReturnUrl=" & Uri.EscapeDataString(returnUrl))
        ' Each name is the short end of a field on the page, and Browser.Post posts the page's
        ' full field name that ends in "$" and that name.
        site.Post("UserName", user, "Password", "secret1", "ConfirmPassword", "secret1", "Email", user & "@example.org", "StepNextButtonButton", "Create User")
        Return site
    End Function

    Private Shared Function LogIn(user As String, password As String) As Browser
        Dim site As New Browser()
        site.Open("Login.aspx")
        site.Post("UserName", user, "Password", password, "LoginButton", "Log In")
        Return site
    End Function

    Private Shared Function SignedIn(site As Browser) As Boolean
        site.Open("ChangePassword.aspx")
        ' A browser that is not signed in must be moved off ChangePassword.aspx, so staying on its
        ' path is the sign of a signed-in member, as the refused login below checks.
        Return site.Url.AbsolutePath = "/ChangePassword.aspx"
    End Function

    <Fact>
    Public Sub RegisteringSignsInAndGoesOnlyToALocalReturnUrl()
        Dim site = Register("ada", "/Leader.aspx")
        Assert.Equal("/Leader.aspx", site.Url.AbsolutePath)
        Assert.True(SignedIn(site))
        ' A protocol-relative "//example.org/x" points at another host, so registering must land
        ' on the site root instead, while still signing the member in.
        site = Register("bea", "//example.org/x")
        Assert.Equal(New Uri(Browser.Root), site.Url)
        Assert.True(SignedIn(site))
    End Sub

    <Fact>
    Public Sub MemberLogsInAndAWrongPasswordIsRefused()
        Register("cat")
        Assert.True(SignedIn(LogIn("cat", "secret1")))
        Dim refused = LogIn("cat", "wrong11")
        Assert.Equal("/Login.aspx", refused.Url.AbsolutePath)
        Assert.False(SignedIn(refused))
    End Sub

    <Fact>
    Public Sub RegisterLinkCarriesTheReturnUrl()
        ' The register link on Login.aspx must carry the same ReturnUrl, encoded here with a
        ' lowercase %2f.
        Assert.Contains("href=""Register.aspx?ReturnUrl=%2fBattler.aspx""", New Browser().Open("Login.aspx?ReturnUrl=%2FBattler.aspx"))
    End Sub

    <Fact>
    Public Sub MemberChangesThePassword()
        Dim site = Register("dan")
        site.Open("ChangePassword.aspx")
        site.Post("CurrentPassword", "secret1", "NewPassword", "secret2", "ConfirmNewPassword", "secret2", "ChangePasswordPushButton", "Change Password")
        ' The success step's continue button leads to ChangePasswordSuccess.aspx; after that only
        ' the new password, secret2, signs in.
        site.Post("ContinuePushButton", "Continue")
        Assert.Equal("/ChangePasswordSuccess.aspx", site.Url.AbsolutePath)
        Assert.False(SignedIn(LogIn("dan", "secret1")))
        Assert.True(SignedIn(LogIn("dan", "secret2")))
    End Sub

    <Fact>
    Public Sub CommentIsStoredWithTheMembersName()
        Dim site = Register("eve")
        site.Open("Details2.aspx?ID=3")
        site.Post("tb_Title", "Big", "tb_Comment", "Very big robot", "Butt1", "Post comment")
        ' The stored comment row must show the signed-in member's name after the title and the
        ' text.
        Assert.Contains("<td>Big</td><td>Very big robot</td><td>eve</td>", site.Open("Details2.aspx?ID=3"))
    End Sub
End Class
