''' <summary>
''' Covers the desktop program's login form inside Desk.Run: a good login opens the home form and
''' shows "Sucessful login", while a wrong password shows exactly two messages, opens no home form
''' and leaves the login form visible.
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub GoodLoginShowsHome()
        Run(Sub()
                Assert.NotNull(Login("admin", "admin123"))
                Assert.Contains("Sucessful login", Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Run(Sub()
                Assert.Null(Login("admin", "wrong"))
                Assert.Equal({"Incorrect password!", "Login Failed"}, Messages)
                Assert.True(Prototype1.My.MyProject.Forms.LoginForm.Visible)
            End Sub)
    End Sub
End Class
