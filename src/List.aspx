<%@ Page Language="C#" AutoEventWireup="false" Inherits="Prototype1.List" %>
<!DOCTYPE html>
<html>
<head><title>Robots</title></head>
<body>
    <form runat="server">
    <h1>Robots</h1>
    <asp:GridView ID="GridView1" runat="server" DataSourceID="SqlDataSource1" AutoGenerateColumns="False" DataKeyNames="ID">
        <Columns>
            <asp:HyperLinkField HeaderText="Robot" DataTextField="Robot_Name" DataNavigateUrlFields="ID" DataNavigateUrlFormatString="Details2.aspx?ID={0}" />
            <asp:BoundField HeaderText="Wins" DataField="Wins" />
            <asp:BoundField HeaderText="Losses" DataField="Losses" />
            <asp:BoundField HeaderText="Likes" DataField="Likes" />
        </Columns>
    </asp:GridView>
    <asp:SqlDataSource ID="SqlDataSource1" runat="server" ConnectionString="<%$ ConnectionStrings:roboticsConnectionString %>" ProviderName="<%$ ConnectionStrings:roboticsConnectionString.ProviderName %>"
        SelectCommand="SELECT * FROM mastTable1" />
    <p><a href="Default.aspx">Home</a></p>
    </form>
</body>
</html>
