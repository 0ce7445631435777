<%@ Page Language="C#" AutoEventWireup="false" Inherits="Prototype1.Details2" %>
<!DOCTYPE html>
<html>
<head><title>Robot</title></head>
<body>
    <form runat="server">
    <h1>Robot</h1>
    <asp:GridView ID="GridView1" runat="server" DataSourceID="SqlDataSource2" AutoGenerateColumns="False" DataKeyNames="ID" EnableViewState="false">
        <Columns>
            <asp:ImageField HeaderText="Picture" DataImageUrlField="Picture" />
            <asp:BoundField HeaderText="Robot" DataField="Robot_Name" />
            <asp:BoundField HeaderText="Wins" DataField="Wins" />
            <asp:BoundField HeaderText="Losses" DataField="Losses" />
            <asp:BoundField HeaderText="Ranking" DataField="Ranking" />
            <asp:BoundField HeaderText="Likes" DataField="Likes" />
        </Columns>
    </asp:GridView>
    <asp:SqlDataSource ID="SqlDataSource2" runat="server" ConnectionString="<%$ ConnectionStrings:roboticsConnectionString %>" ProviderName="<%$ ConnectionStrings:roboticsConnectionString.ProviderName %>"
        SelectCommand="SELECT * FROM mastTable1 WHERE ID = @ID">
        <SelectParameters>
            <asp:QueryStringParameter Name="ID" QueryStringField="ID" />
        </SelectParameters>
    </asp:SqlDataSource>
    <p>Like this robot: <asp:ImageButton ID="ImgButton1" runat="server" ImageUrl="Pictures/Like.jpeg" AlternateText="Like" />
        <asp:Image ID="img_Thumb" runat="server" /></p>
    <h2>Comments</h2>
    <p>Title: <asp:TextBox ID="tb_Title" runat="server" /></p>
    <p>Comment: <asp:TextBox ID="tb_Comment" runat="server" TextMode="MultiLine" /></p>
    <p><asp:Button ID="Butt1" runat="server" Text="Post comment" /></p>
    <asp:GridView ID="GridView2" runat="server" DataSourceID="SqlDataSource5" AutoGenerateColumns="False" EnableViewState="false">
        <Columns>
            <asp:BoundField HeaderText="Title" DataField="Title" />
            <asp:BoundField HeaderText="Comment" DataField="Comment" />
            <asp:BoundField HeaderText="Author" DataField="Author" />
        </Columns>
    </asp:GridView>
    <asp:SqlDataSource ID="SqlDataSource5" runat="server" ConnectionString="<%$ ConnectionStrings:roboticsConnectionString %>" ProviderName="<%$ ConnectionStrings:roboticsConnectionString.ProviderName %>"
        SelectCommand="SELECT * FROM Comments WHERE RobotFCKID = @ID">
        <SelectParameters>
            <asp:QueryStringParameter Name="ID" QueryStringField="ID" />
        </SelectParameters>
    </asp:SqlDataSource>
    <p><a href="List.aspx">Robots</a> <a href="Default.aspx">Home</a></p>
    </form>
</body>
</html>
