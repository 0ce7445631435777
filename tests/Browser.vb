Imports System.Net
Imports System.Text.RegularExpressions

''' <summary>
''' A small browser for the site that ./start-site serves on 127.0.0.1:$SITE_PORT: it keeps cookies,
''' follows redirects and posts a page's form back with its hidden fields, as a browser does.
''' </summary>
Public Class Browser
    Public Shared ReadOnly Root As String = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("SITE_PORT"), "8080") & "/"
    Private ReadOnly cookies As New CookieContainer
    Public Page As String
    Public Url As Uri

    Public Function Open(path As String) As String
        Return Send(New Uri(New Uri(Root), path), Nothing)
    End Function

    ''' <summary>Posts the page's form: its hidden fields, then these name/value pairs, where a name
    ''' stands for the page's field whose name ends in "$" and that name.</summary>
    Public Function Post(ParamArray fields As String()) As String
        Dim form As New Dictionary(Of String, String)
        For Each hidden As Match In Regex.Matches(Page, "<input type=""hidden"" name=""([^""]*)""[^>]*value=""([^""]*)""")
            form(hidden.Groups(1).Value) = WebUtility.HtmlDecode(hidden.Groups(2).Value)
        Next
        For i = 0 To fields.Length - 1 Step 2
            Dim field = Regex.Match(Page, "name=""([^""]*\$" & Regex.Escape(fields(i)) & ")""")
            form(If(field.Success, field.Groups(1).Value, fields(i))) = fields(i + 1)
        Next
        Dim action = WebUtility.HtmlDecode(Regex.Match(Page, "<form [^>]*action=""([^""]*)""").Groups(1).Value)
        Return Send(New Uri(Url, action), String.Join("&", form.Select(Function(f) f.Key & "=" & Uri.EscapeDataString(f.Value))))
    End Function

    Private Function Send(target As Uri, body As String) As String
        Dim request = CType(WebRequest.Create(target), HttpWebRequest)
        request.CookieContainer = cookies
        If body IsNot Nothing Then
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            Using writer As New StreamWriter(request.GetRequestStream())
                writer.Write(body)
            End Using
        End If
        Using response = CType(request.GetResponse(), HttpWebResponse), reader As New StreamReader(response.GetResponseStream())
            Url = response.ResponseUri
            Page = reader.ReadToEnd()
        End Using
        Return Page
    End Function

    ''' <summary>Wins, Losses, Ranking and Likes of a robot, as its details page shows them.</summary>
    Public Shared Function Stats(id As Integer) As Integer()
        Dim row = Regex.Match(New Browser().Open("Details2.aspx?ID=" & id), "<td>[^<]*</td><td>(\d+)</td><td>(\d+)</td><td>(\d+)</td><td>(\d+)</td>")
        Return Enumerable.Range(1, 4).Select(Function(i) CInt(row.Groups(i).Value)).ToArray()
    End Function
End Class
