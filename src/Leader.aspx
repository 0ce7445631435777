<%@ Page Language="C#" AutoEventWireup="false" Inherits="Prototype1.Leader" %>
<!DOCTYPE html>
<html>
<head><title>Leader board</title></head>
<body>
    <form runat="server">
    <h1>Leader board</h1>
    <asp:GridView ID="GridView1" runat="server" DataSourceID="SqlDataSource4" AutoGenerateColumns="False" DataKeyNames="ID" EnableViewState="false">
        <Columns>
            <asp:BoundField HeaderText="Robot" DataField="Robot_Name" />
            <asp:BoundField HeaderText="Ranking" DataField="Ranking" />
            <asp:BoundField HeaderText="Wins" DataField="Wins" />
            <asp:BoundField HeaderText="Losses" DataField="Losses" />
        </Columns>
    </asp:GridView>
    <asp:SqlDataSource ID="SqlDataSource4" runat="server" ConnectionString="<%$ ConnectionStrings:roboticsConnectionString %>" ProviderName="<%$ ConnectionStrings:roboticsConnectionString.ProviderName %>"
        SelectCommand="SELECT * FROM mastTable1 ORDER BY Ranking DESC" />
    <p><asp:Button ID="Button1" runat="server" Text="Refresh" /></p>
    <p><a href="Battler.aspx">Battle</a> <a href="Default.aspx">Home</a></p>
    </form>
</body>
</html>
