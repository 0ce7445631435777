Imports System.IO
''' <summary>
''' Create/ Edit Account: writes a logindata.txt line in the order DeleteAccounts reads it:
''' Username, Password, Access Rights, Employee ID, First Name, Last Name.
''' </summary>
Public Class Createnewaccount
    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        If txtUsername.Text = "" Or txtPassword.Text = "" Then
            MsgBox("Error, User name or password not provided", vbCritical, "Save failed")
            Exit Sub
        End If
        Dim account As String = String.Join(",", txtUsername.Text, txtPassword.Text, txtAccessRights.Text,
                                            txtEmployeeID.Text, txtFirstName.Text, txtLastName.Text)
        Dim LoginRead As New StreamReader("logindata.txt")
        Dim dataWriter As New StreamWriter("templogin.txt")
        Dim read As String
        Dim saved As Boolean = False

        'an existing username has its line rewritten in place, a new one is appended
        While LoginRead.Peek() <> -1
            read = LoginRead.ReadLine()
            If read.Split(","c)(0) = txtUsername.Text Then
                read = account
                saved = True
            End If
            dataWriter.WriteLine(read)
        End While
        If Not saved Then
            dataWriter.WriteLine(account)
        End If

        dataWriter.Close()
        LoginRead.Close()

        File.Delete("logindata.txt")
        File.Copy("templogin.txt", "logindata.txt")
        MsgBox("Account saved")
    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        HomeForm.Show()
        Me.Close()
    End Sub
End Class
