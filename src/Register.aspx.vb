' Handles registration. A ReturnUrl query value is kept as the destination only if it is local,
' and once a user is created they are signed in with a session cookie and redirected there, or to
' the site root.
Imports System.Web.Security

Public Class Register
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim returnUrl As String = Request.QueryString("ReturnUrl")
        If IsLocalUrl(returnUrl) Then
            RegisterUser.ContinueDestinationPageUrl = returnUrl
        Else
            RegisterUser.ContinueDestinationPageUrl = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Accepts "/" alone, paths starting with a single "/" but not "//" or "/\", and paths starting
    ''' with "~/"; for example, "//x" gives False and "~/a" gives True.
    ''' </summary>
    Private Shared Function IsLocalUrl(ByVal url As String) As Boolean
        If String.IsNullOrEmpty(url) Then
            Return False
        End If
        If url(0) = "/"c Then
            Return url.Length = 1 OrElse (url(1) <> "/"c AndAlso url(1) <> "\"c)
        End If
        Return url.Length > 1 AndAlso url(0) = "~"c AndAlso url(1) = "/"c
    End Function

    Protected Sub RegisterUser_CreatedUser(ByVal sender As Object, ByVal e As EventArgs) Handles RegisterUser.CreatedUser
        FormsAuthentication.SetAuthCookie(RegisterUser.UserName, False) ' createPersistentCookie

        Dim continueUrl As String = RegisterUser.ContinueDestinationPageUrl
        ' An empty destination fails this check, so the redirect falls back to "~/".
        If Not IsLocalUrl(continueUrl) Then
            continueUrl = "~/"
        End If
        Response.Redirect(continueUrl)
    End Sub

End Class
