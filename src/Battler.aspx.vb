' Runs a random battle between two items picked from two drop-down lists, where each list's
' selected value is also an image URL. When the battle button is clicked, two random rolls pick
' the winner and its image is shown. The winner's row in mastTable1 then gains one win and 100
' ranking points, and the loser's row gains one loss. Rows are addressed by list position plus
' one.
Imports System.Data
Imports System.Data.OleDb
Imports System.Configuration

Public Class Battler
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Cleared on every request, so the winner message appears only on the postback that ran
        ' the battle.
        lbl.Text = ""
    End Sub

    Protected Sub bt_Select1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_Select1.Click

        Dim rnd1, rnd2, winner, loser As Integer

        Randomize()
        ' Each roll is a whole number from 1 to 100, reseeded from the timer by Randomize.
        rnd1 = CInt(Int((100 * Rnd()) + 1))
        rnd2 = CInt(Int((100 * Rnd()) + 1))


        ' Ties go to the second list: rolls of 50 and 50 fail this test, so dl_2 wins.
        If rnd1 > rnd2 Then
            ' List position 0 maps to row ID 1.
            winner = dl_1.SelectedIndex + 1
            Image3.ImageUrl = dl_1.SelectedValue.ToString
            loser = dl_2.SelectedIndex + 1
        Else
            winner = dl_2.SelectedIndex + 1
            Image3.ImageUrl = dl_2.SelectedValue.ToString
            loser = dl_1.SelectedIndex + 1
        End If


        Dim con As New OleDbConnection(ConfigurationManager.ConnectionStrings("roboticsConnectionString").ConnectionString)
        Dim sqlstr1 As String
        Dim cmd As OleDbCommand

        sqlstr1 = "update mastTable1 set Wins = 1000 where ID = (Winner)"
        cmd = New OleDbCommand(sqlstr1, con)

        cmd.CommandType = CommandType.Text
        cmd.CommandText = "UPDATE mastTable1 SET Wins = Wins + @f1, Ranking = Ranking + @f2 WHERE ID = @f3"

        cmd.CommandType = CommandType.Text
        ' OleDb binds parameters by position, so they must be added in the same order as their
        ' placeholders.
        cmd.Parameters.AddWithValue("@f1", 1)
        cmd.Parameters.AddWithValue("@f2", 100)
        cmd.Parameters.AddWithValue("@f3", winner)

        con.Open()
        ' The connection is closed even if either update throws; in that case the label is not
        ' set.
        Try
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE mastTable1 SET Losses = Losses + @f1, Ranking = Ranking + @f2 WHERE ID = @f3"

            cmd.CommandType = CommandType.Text
            ' Clearing lets the same names be reused for the loser, whose ranking rises by zero.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@f1", 1)
            cmd.Parameters.AddWithValue("@f2", 0)
            cmd.Parameters.AddWithValue("@f3", loser)

            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        lbl.Text = "The Winner!!!"


    End Sub

    Protected Sub dl_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dl_1.SelectedIndexChanged

        ' The list value is used directly as the image URL.
        Image1.ImageUrl = dl_1.SelectedValue.ToString

    End Sub

    Protected Sub dl_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dl_2.SelectedIndexChanged

        Image2.ImageUrl = dl_2.SelectedValue.ToString

    End Sub
End Class
