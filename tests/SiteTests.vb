Imports System.Text.RegularExpressions
Imports System.Xml

Public Class SiteTests
    ''' <summary>
    ''' Robot names in the order of their IDs, 1 to 4, as List.aspx and the feed list them.
    ''' </summary>
    Private ReadOnly Robots As String() = {"Crusher", "Blade", "Titan", "Sparky"}

    <Fact>
    Public Sub ListShowsEveryRobotWithItsLink()
        Dim page = New Browser().Open("List.aspx")
        For i = 0 To 3
            Assert.Contains($"<a href=""Details2.aspx?ID={i + 1}"">{Robots(i)}</a>", page)
        Next
    End Sub

    <Fact>
    Public Sub DetailsShowsTheRobot()
        Dim page = New Browser().Open("Details2.aspx?ID=3")
        Assert.Contains("<td>Titan</td>", page)
        Assert.Contains("src=""Pictures/Titan.jpeg""", page)
        ' Crusher is robot 1, so its absence shows that page 3 carries only its own robot's data.
        Assert.DoesNotContain("Crusher", page)
    End Sub

    <Fact>
    Public Sub LikeAddsOneAndShowsThumbs()
        ' Stats gives Wins, Losses, Ranking and Likes, so index 3 is the like count, read through
        ' a fresh Browser before and after the click.
        Dim before = Browser.Stats(4)(3)
        Dim site As New Browser()
        site.Open("Details2.aspx?ID=4")
        ' An image button posts its click point as name.x and name.y; no field ends in
        ' "$ImgButton1.x", so Post sends the names as given.
        Dim page = site.Post("ImgButton1.x", "5", "ImgButton1.y", "5")
        Assert.Contains("id=""img_Thumb"" src=""Pictures/Thumbs.jpeg""", page)
        Assert.Equal(before + 1, Browser.Stats(4)(3))
    End Sub

    <Fact>
    Public Sub CommentIsStoredAndListedUnderItsRobot()
        Dim site As New Browser()
        site.Open("Details2.aspx?ID=2")
        site.Post("tb_Title", "Sharp", "tb_Comment", "Cuts through anything", "Butt1", "Post comment")
        Assert.Contains("<td>Sharp</td><td>Cuts through anything</td>", site.Open("Details2.aspx?ID=2"))
        Assert.DoesNotContain("Cuts through anything", site.Open("Details2.aspx?ID=1"))
    End Sub

    <Fact>
    Public Sub BattleScoresWinnerAndLoser()
        Dim crusher = Browser.Stats(1), blade = Browser.Stats(2)
        Dim site As New Browser()
        site.Open("Battler.aspx")
        Dim page = site.Post("dl_1", "Pictures/Crusher.jpeg", "dl_2", "Pictures/Blade.jpeg", "bt_Select1", "Battle!")
        Assert.Contains("<span id=""lbl"">The Winner!!!</span>", page)
        ' The winner is whichever picture Image3 shows, and either one must be shown.
        Dim crusherWon = page.Contains("id=""Image3"" src=""Pictures/Crusher.jpeg""")
        Assert.True(crusherWon Or page.Contains("id=""Image3"" src=""Pictures/Blade.jpeg"""))
        Dim winner = If(crusherWon, 1, 2), loser = If(crusherWon, 2, 1)
        Dim was = If(crusherWon, {crusher, blade}, {blade, crusher})
        ' The winner gains one win and 100 ranking points and the loser one loss; Take(3) leaves
        ' the likes out of the comparison.
        Assert.Equal({was(0)(0) + 1, was(0)(1), was(0)(2) + 100}, Browser.Stats(winner).Take(3))
        Assert.Equal({was(1)(0), was(1)(1) + 1, was(1)(2)}, Browser.Stats(loser).Take(3))
    End Sub

    <Fact>
    Public Sub ChoosingARobotShowsItsPicture()
        Dim site As New Browser()
        site.Open("Battler.aspx")
        ' Posting __EVENTTARGET as the drop-down stands in for its automatic postback on a change,
        ' which must show the chosen robot's picture.
        Assert.Contains("id=""Image1"" src=""Pictures/Titan.jpeg""", site.Post("__EVENTTARGET", "dl_1", "dl_1", "Pictures/Titan.jpeg"))
        Assert.Contains("id=""Image2"" src=""Pictures/Sparky.jpeg""", site.Post("__EVENTTARGET", "dl_2", "dl_2", "Pictures/Sparky.jpeg"))
    End Sub

    Private Function Board(page As String) As String()
        Dim rows = Regex.Matches(page, "<td>([A-Za-z]+)</td><td>(\d+)</td>").Cast(Of Match)
        ' Each leaderboard row is a name followed by a number, and those numbers must already be
        ' in descending order, so the names come back in ranking order.
        Assert.Equal(rows.Select(Function(r) CInt(r.Groups(2).Value)).OrderByDescending(Function(r) r), rows.Select(Function(r) CInt(r.Groups(2).Value)))
        Return rows.Select(Function(r) r.Groups(1).Value).ToArray()
    End Function

    <Fact>
    Public Sub LeaderListsRobotsByRankingAndRefreshShowsTheStandingsNow()
        Dim leader As New Browser(), fighter As New Browser()
        ' This page is loaded before any battle and refreshed at the end, so its Refresh has to
        ' show the standings as they are by then.
        Dim before = Board(leader.Open("Leader.aspx"))
        Assert.Equal(Robots.OrderBy(Function(r) r), before.OrderBy(Function(r) r))
        ' The last robot fights itself: it gets a win, a loss and 100 points, until it is no longer last.
        fighter.Open("Battler.aspx")
        ' At most ten battles: the board is read afresh each round, and the loop stops once the
        ' robot that was last has moved up.
        For i = 1 To 10
            If Board(New Browser().Open("Leader.aspx")).Last() <> before.Last() Then Exit For
            fighter.Post("dl_1", $"Pictures/{before.Last()}.jpeg", "dl_2", $"Pictures/{before.Last()}.jpeg", "bt_Select1", "Battle!")
        Next
        Dim now = Board(New Browser().Open("Leader.aspx"))
        Assert.NotEqual(before, now)
        ' A Refresh posted from the page loaded before the battles must give the same order as a
        ' fresh load.
        Assert.Equal(now, Board(leader.Post("Button1", "Refresh")))
    End Sub

    <Fact>
    Public Sub FeedIsRssWithAnItemPerRobot()
        Dim feed As New XmlDocument()
        ' Trimming a leading U+FEFF character lets LoadXml read the text as an XML document.
        feed.LoadXml(New Browser().Open("Feed.aspx").TrimStart(ChrW(&HFEFF)))
        Assert.Equal("2.0", feed.DocumentElement.GetAttribute("version"))
        Assert.Equal("iRobotics RSS News Feed", feed.SelectSingleNode("/rss/channel/title")?.InnerText)
        ' The items must come in robot ID order, one per robot.
        Assert.Equal(Robots, feed.SelectNodes("/rss/channel/item/title").Cast(Of XmlNode).Select(Function(t) t.InnerText))
    End Sub
End Class
