Imports System.IO
Public Class DeleteAccounts
    ''' <summary>
    ''' Loads every line of logindata.txt into a typed table bound to the grid; each line must hold
    ''' at least six comma-separated fields in the column order below, or indexing bits throws.
    ''' </summary>
    Private Sub DeleteAccounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim NewDataTable As New DataTable
        Dim UserRead As String = "logindata.txt"
        Dim LoginRead As New System.IO.StreamReader(UserRead)
        Dim read As String

        NewDataTable.Columns.Add("Username", Type.GetType("System.String"))
        NewDataTable.Columns.Add("Password", Type.GetType("System.String"))
        NewDataTable.Columns.Add("Access Rights", Type.GetType("System.Boolean"))
        NewDataTable.Columns.Add("Employee ID", Type.GetType("System.Int32"))
        NewDataTable.Columns.Add("First Name", Type.GetType("System.String"))
        NewDataTable.Columns.Add("Last Name", Type.GetType("System.String"))
        read = ""
        Try
            Do
                read = LoginRead.ReadLine()
                If read Is Nothing Then
                    Exit Do
                Else
                    Dim bits As String() = read.Split(New Char() {","c})
                    Dim row As DataRow
                    row = NewDataTable.NewRow

                    row("Username") = bits(0)
                    row("Password") = bits(1)

                    ' The string is converted to the column's Boolean type on assignment, so a
                    ' line like "ann,pw,True,7,Ann,Lee" yields True here and 7 for Employee ID;
                    ' text that does not convert throws.
                    row("Access Rights") = bits(2)

                    row("Employee ID") = bits(3)
                    row("First Name") = bits(4)
                    row("Last Name") = bits(5)

                    NewDataTable.Rows.Add(row)
                End If
            Loop
        Finally
            ' Runs even when a bad line throws, so the file is released before any later rewrite.
            LoginRead.Close()
        End Try
        DataGridView1.DataSource = NewDataTable

    End Sub

    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        If DataGridView1.CurrentRow Is Nothing OrElse DataGridView1.CurrentRow.IsNewRow Then Exit Sub
        ' Cell indexes follow the column order set in the Load handler, so TextBox1 receives the
        ' username that Button2 matches on.
        TextBox1.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString
        TextBox2.Text = DataGridView1.CurrentRow.Cells(1).Value.ToString
        TextBox3.Text = DataGridView1.CurrentRow.Cells(2).Value.ToString
        TextBox4.Text = DataGridView1.CurrentRow.Cells(3).Value.ToString
        TextBox5.Text = DataGridView1.CurrentRow.Cells(4).Value.ToString
        TextBox6.Text = DataGridView1.CurrentRow.Cells(5).Value.ToString
    End Sub

    ''' <summary>
    ''' Rewrites logindata.txt without the account whose username equals TextBox1.Text, streaming
    ''' the kept lines through templogin.txt.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim UserRead As String = "logindata.txt"
        Dim LoginRead As New System.IO.StreamReader(UserRead)
        Dim splitter(8), read As String
        Dim dataOut As String = "templogin.txt"
        Dim dataWriter As StreamWriter = New StreamWriter(dataOut)

        Try
            While LoginRead.Peek() <> -1
                read = LoginRead.ReadLine()
                splitter = read.Split(New Char() {","c})
                ' Every line with a matching first field is dropped, so duplicate usernames are
                ' all removed.
                If splitter(0) <> TextBox1.Text Then
                    dataWriter.WriteLine(read)
                End If
            End While

        Finally
            ' Both streams are closed before the delete and copy below, which would fail while the
            ' files are still open.
            dataWriter.Close()
            LoginRead.Close()
        End Try

        ' File.Copy without the overwrite flag throws if the destination exists, so the old file
        ' is deleted first.
        System.IO.File.Delete("logindata.txt")
        System.IO.File.Copy("templogin.txt", "logindata.txt")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        HomeForm.Show()
    End Sub
End Class
