' Streams an RSS 2.0 feed directly into the response, with one item for each row of the robot
' table. Page_Load clears the response, opens the rss and channel elements and writes the fixed
' channel fields. It then reads the rows with an OLE DB reader and writes a title and publication
' date for each one. Elements must close in the reverse order they were opened, before the writer
' is flushed, and the response is then ended so the page's own markup is not rendered after the
' XML.
Imports System.Configuration
Imports System.Data.OleDb
Imports System.Xml
Public Class Feed
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Response.Clear()
        Response.ContentType = "application/rss+xml"

        Dim rss As New XmlTextWriter(Response.OutputStream, System.Text.Encoding.UTF8)
        rss.WriteStartDocument()
        rss.WriteStartElement("rss")
        rss.WriteAttributeString("version", "2.0")
        rss.WriteStartElement("channel")


        Dim dataConnection As New OleDbConnection(ConfigurationManager.ConnectionStrings("roboticsConnectionString").ConnectionString)

        Dim SQLString As String = "SELECT * FROM mastTable1"

        Dim dataCommand As New OleDbCommand(SQLString, dataConnection)
        dataCommand.CommandType = CommandType.Text
        dataCommand.Connection.Open()
        Try
            Dim dr As OleDbDataReader = dataCommand.ExecuteReader()


            rss.WriteElementString("title", "iRobotics RSS News Feed")
            rss.WriteElementString("link", "cvcvv")
            rss.WriteElementString("description", "iRobotics. A unique website for lovers of Robots.Let the battle commence!!!")
            rss.WriteElementString("language", "en-uk")
            rss.WriteElementString("ttl", "1")
            rss.WriteElementString("image", "dddf")
            ' The R format is the RFC 1123 date form that RSS date fields use; it labels the time GMT
            ' and does not convert it, so the time is taken in UTC.
            rss.WriteElementString("lastBuildDate", String.Format("{0:R}", DateTime.UtcNow))

            ' The query has no ORDER BY, so rows arrive in whatever order the database returns
            ' them; an empty table yields a channel with no items.
            While dr.Read()
                rss.WriteStartElement("item")
                rss.WriteElementString("title", dr("Robot_Name").ToString())
                rss.WriteElementString("description", "One of our Famous Robots has been added for battle")
                ' The column value is formatted as it was read, so it keeps whatever time zone it
                ' was stored in.
                rss.WriteElementString("pubDate", String.Format("{0:R}", dr("DateTimeAdded")))
                rss.WriteEndElement()
            End While

            rss.WriteEndElement()
            rss.WriteEndElement()
            rss.WriteEndDocument()

            rss.Flush()
            rss.Close()
        Finally
            dataCommand.Connection.Close()
            dataConnection.Close()
        End Try

        Response.End()

    End Sub

End Class
