' STAND-IN: a plain MembershipProvider for Mono, whose default provider (SqlMembershipProvider) needs
' SQL Server. Members are kept in the Members table of the site's own SQLite database (App_Data),
' through Mono.Data.Sqlite, with their passwords hashed. It does what the Register, Login and Change
' Password pages call for: creating a member, validating a user name and password, getting a member
' and changing a password, with the settings those controls read. Anything else throws
' NotSupportedException.
Imports System.Configuration
Imports System.Web.Security
Imports Mono.Data.Sqlite

Public Class SiteMembershipProvider
    Inherits MembershipProvider

    Private Shared Function Query(sql As String, ParamArray values As Object()) As DataTable
        Dim table As New DataTable
        Using connection As New SqliteConnection(ConfigurationManager.ConnectionStrings("roboticsConnectionString").ConnectionString),
              command As New SqliteCommand(sql, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            Using reader = command.ExecuteReader()
                If reader.FieldCount > 0 Then table.Load(reader)
            End Using
        End Using
        Return table
    End Function

    Private Shared Function Hash(password As String) As String
        Using sha = Security.Cryptography.SHA256.Create()
            Return Convert.ToBase64String(sha.ComputeHash(Text.Encoding.UTF8.GetBytes(password)))
        End Using
    End Function

    ''' <summary>
    ''' The question, answer, isApproved and providerUserKey are ignored here, unlike
    ''' SqlMembershipProvider, which stores them.
    ''' </summary>
    Public Overrides Function CreateUser(username As String, password As String, email As String, passwordQuestion As String, passwordAnswer As String,
                                         isApproved As Boolean, providerUserKey As Object, ByRef status As MembershipCreateStatus) As MembershipUser
        If password.Length < MinRequiredPasswordLength Then
            status = MembershipCreateStatus.InvalidPassword
        ElseIf GetUser(username, False) IsNot Nothing Then
            status = MembershipCreateStatus.DuplicateUserName
        Else
            Query("INSERT INTO Members (UserName, Password, Email, CreationDate) VALUES (@p0, @p1, @p2, @p3)", username, Hash(password), email, DateTime.Now)
            status = MembershipCreateStatus.Success
            Return GetUser(username, False)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' No failed attempt is counted and no member is ever locked out, unlike SqlMembershipProvider.
    ''' </summary>
    Public Overrides Function ValidateUser(username As String, password As String) As Boolean
        Dim member = Query("SELECT Password FROM Members WHERE UserName = @p0", username)
        Return member.Rows.Count = 1 AndAlso member.Rows(0)(0) = Hash(password)
    End Function

    Public Overrides Function GetUser(username As String, userIsOnline As Boolean) As MembershipUser
        Dim member = Query("SELECT UserName, Email, CreationDate FROM Members WHERE UserName = @p0", username)
        If member.Rows.Count = 0 Then Return Nothing
        Dim row = member.Rows(0)
        Dim created As Date = row("CreationDate")
        Return New MembershipUser(Name, row("UserName"), row("UserName"), row("Email").ToString(), "", "", True, False, created, created, created, created, Date.MinValue)
    End Function

    Public Overrides Function ChangePassword(username As String, oldPassword As String, newPassword As String) As Boolean
        ' A new password that is too short gives False here; SqlMembershipProvider throws
        ' ArgumentException instead.
        If newPassword.Length < MinRequiredPasswordLength OrElse Not ValidateUser(username, oldPassword) Then Return False
        Query("UPDATE Members SET Password = @p1 WHERE UserName = @p0", username, Hash(newPassword))
        Return True
    End Function

    ''' <summary>
    ''' These values are fixed rather than configured; SqlMembershipProvider's defaults are seven
    ''' characters with one non-alphanumeric, a unique email, a question and answer, and reset
    ''' enabled.
    ''' </summary>
    Public Overrides Property ApplicationName As String = "/"
    Public Overrides ReadOnly Property EnablePasswordRetrieval As Boolean = False
    Public Overrides ReadOnly Property EnablePasswordReset As Boolean = False
    Public Overrides ReadOnly Property RequiresQuestionAndAnswer As Boolean = False
    Public Overrides ReadOnly Property RequiresUniqueEmail As Boolean = False
    Public Overrides ReadOnly Property PasswordFormat As MembershipPasswordFormat = MembershipPasswordFormat.Hashed
    Public Overrides ReadOnly Property MinRequiredPasswordLength As Integer = 6
    Public Overrides ReadOnly Property MinRequiredNonAlphanumericCharacters As Integer = 0
    Public Overrides ReadOnly Property PasswordStrengthRegularExpression As String = ""

    ''' <summary>
    ''' This throws here, where SqlMembershipProvider returns a configured count, five by default.
    ''' </summary>
    Public Overrides ReadOnly Property MaxInvalidPasswordAttempts As Integer
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Overrides ReadOnly Property PasswordAttemptWindow As Integer
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Overrides Function ChangePasswordQuestionAndAnswer(username As String, password As String, newPasswordQuestion As String, newPasswordAnswer As String) As Boolean
        Throw New NotSupportedException()
    End Function

    Public Overrides Function GetPassword(username As String, answer As String) As String
        Throw New NotSupportedException()
    End Function

    Public Overrides Function ResetPassword(username As String, answer As String) As String
        Throw New NotSupportedException()
    End Function

    Public Overrides Sub UpdateUser(user As MembershipUser)
        Throw New NotSupportedException()
    End Sub

    Public Overrides Function UnlockUser(userName As String) As Boolean
        Throw New NotSupportedException()
    End Function

    Public Overrides Function GetUser(providerUserKey As Object, userIsOnline As Boolean) As MembershipUser
        Throw New NotSupportedException()
    End Function

    Public Overrides Function GetUserNameByEmail(email As String) As String
        Throw New NotSupportedException()
    End Function

    Public Overrides Function DeleteUser(username As String, deleteAllRelatedData As Boolean) As Boolean
        Throw New NotSupportedException()
    End Function

    Public Overrides Function GetAllUsers(pageIndex As Integer, pageSize As Integer, ByRef totalRecords As Integer) As MembershipUserCollection
        Throw New NotSupportedException()
    End Function

    Public Overrides Function GetNumberOfUsersOnline() As Integer
        Throw New NotSupportedException()
    End Function

    Public Overrides Function FindUsersByName(usernameToMatch As String, pageIndex As Integer, pageSize As Integer, ByRef totalRecords As Integer) As MembershipUserCollection
        Throw New NotSupportedException()
    End Function

    Public Overrides Function FindUsersByEmail(emailToMatch As String, pageIndex As Integer, pageSize As Integer, ByRef totalRecords As Integer) As MembershipUserCollection
        Throw New NotSupportedException()
    End Function
End Class
