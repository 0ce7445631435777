' Handles two actions on a page about one item, chosen by the request's ID value: one button saves
' a comment from the signed-in user, and an image button adds one to that item's like count. Each
' handler opens its own OLE DB connection from the same configured connection string. It then runs
' one parameterized statement and closes the connection in a Finally block.
Imports System.Configuration
Imports System.Data.OleDb
Public Class Details2
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Protected Sub Butt1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Butt1.Click
        Dim author As String = Page.User.Identity.Name

        Dim dataConnection As New OleDbConnection(ConfigurationManager.ConnectionStrings("roboticsConnectionString").ConnectionString)
        Dim SQLString As String = "Insert into Comments(Author,Comment,Title,RobotFCKID) Values (@f1,@f2,@f3,@f4)"

        Dim dataCommand As New OleDbCommand(SQLString, dataConnection)
        dataCommand.CommandType = CommandType.Text

        ' OLE DB binds parameters by position, not by name, so these four calls must stay in the
        ' same order as the placeholders in the insert.
        dataCommand.Parameters.AddWithValue("@f1", author)
        dataCommand.Parameters.AddWithValue("@f2", tb_Comment.Text)
        dataCommand.Parameters.AddWithValue("@f3", tb_Title.Text)
        dataCommand.Parameters.AddWithValue("@f4", Request.Params("ID"))
        dataConnection.Open()
        Try
            dataCommand.ExecuteNonQuery()
        Finally
            dataConnection.Close()
        End Try
    End Sub
    Protected Sub ImgButton1_click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles ImgButton1.Click

        Dim dataConnection As New OleDbConnection(ConfigurationManager.ConnectionStrings("roboticsConnectionString").ConnectionString)
        Dim SQLString As String = ""


        Dim dataCommand As New OleDbCommand(SQLString, dataConnection)
        dataCommand.CommandType = CommandType.Text

        ' The increment happens inside the UPDATE, so the database reads and writes the count in
        ' one statement.
        dataCommand.CommandText = "UPDATE mastTable1 SET Likes = Likes + 1 WHERE ID = @f1"
        dataCommand.CommandType = CommandType.Text

        dataCommand.Parameters.AddWithValue("@f1", Request.Params("ID"))

        dataConnection.Open()
        Try
            dataCommand.ExecuteNonQuery()
        Finally
            dataConnection.Close()
        End Try

        img_Thumb.ImageUrl = "Pictures/Thumbs.jpeg"
    End Sub

End Class
