<%@ Page Language="C#" AutoEventWireup="false" Inherits="Prototype1.Battler" %>
<!DOCTYPE html>
<html>
<head><title>Battle</title></head>
<body>
    <form runat="server">
    <h1>Battle</h1>
    <p><asp:DropDownList ID="dl_1" runat="server" AutoPostBack="True" DataSourceID="SqlDataSource2" DataTextField="Robot_Name" DataValueField="Picture" />
        versus
        <asp:DropDownList ID="dl_2" runat="server" AutoPostBack="True" DataSourceID="SqlDataSource2" DataTextField="Robot_Name" DataValueField="Picture" /></p>
    <p><asp:Image ID="Image1" runat="server" /> <asp:Image ID="Image2" runat="server" /></p>
    <p><asp:Button ID="bt_Select1" runat="server" Text="Battle!" /></p>
    <p><asp:Image ID="Image3" runat="server" /> <asp:Label ID="lbl" runat="server" /></p>
    <asp:SqlDataSource ID="SqlDataSource2" runat="server" ConnectionString="<%$ ConnectionStrings:roboticsConnectionString %>" ProviderName="<%$ ConnectionStrings:roboticsConnectionString.ProviderName %>"
        SelectCommand="SELECT * FROM mastTable1 ORDER BY ID" />
    <p><a href="Leader.aspx">Leader board</a> <a href="Default.aspx">Home</a></p>
    </form>
</body>
</html>
