Public Class LoginForm
#Region "Variables"
#End Region

#Region "Forms"

    'Sub procedures that handles  Login form events----------------------------------------

    Private Sub cmdLogin_Click(sender As Object, e As EventArgs) Handles cmdLogin.Click
        'Open login file for reading
        Dim file As String = ("logindata.txt")

        'This code is used to check the above login details with the data file
        If Not System.IO.File.Exists(file) Then
            MsgBox("Login Data File Does Not Exist " & file)
            Exit Sub
        End If
        Dim objStreamReader As New System.IO.StreamReader(file)
        Dim linee(10) As String
        Dim strLogin As String

        'check if either username or passwor is blank
        If txtUsername.Text = "" Or txtPassword.Text = "" Then
            MsgBox("Error, User name or password not provided", vbCritical, "Login failed")

        Else
            blnloginfound = False
            Do While objStreamReader.Peek() <> -1
                strLogin = objStreamReader.ReadLine()
                linee = strLogin.Split(",")
                If txtUsername.Text = linee(0) And blnloginfound = False Then
                    If txtPassword.Text <> linee(1) Then
                        MsgBox("Incorrect password!", vbCritical, "Login Failed")
                    Else

                        MsgBox("Sucessful login", vbInformation, "Login")
                        blnloginfound = True
                        txtusername3 = linee(0)
                        txtpassword3 = linee(1)
                        accessrights3 = linee(2)
                        HomeForm.Show()
                        Me.Hide()
                        txtPassword.Text = ""
                        objStreamReader.Close()

                        Exit Sub
                    End If
                End If
            Loop
            If blnloginfound = False Then
                MsgBox("Login Failed", vbCritical, "Login Failed.")
            End If
            ' Close login file
            objStreamReader.Close()
        End If
    End Sub


    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        'terminate the application (this is used to close the form)
        End
    End Sub

    Private Sub LoginForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'hide password while typing
        txtPassword.UseSystemPasswordChar = True
    End Sub

    Private Sub cmdShow_Click(sender As Object, e As EventArgs) Handles cmdShow.Click
        'hides/shows the password
        If txtPassword.UseSystemPasswordChar = False Then
            txtPassword.UseSystemPasswordChar = True
        Else
            txtPassword.UseSystemPasswordChar = False
        End If
    End Sub
#End Region

End Class
