<%@ Page Language="C#" AutoEventWireup="false" Inherits="Prototype1.Register" %>
<!DOCTYPE html>
<html>
<head><title>Register</title></head>
<body>
    <form runat="server">
    <h1>Create a new account</h1>
    <p>Passwords are required to be at least 6 characters long.</p>
    <asp:CreateUserWizard ID="RegisterUser" runat="server" EnableViewState="false" LoginCreatedUser="false">
        <WizardSteps>
            <asp:CreateUserWizardStep ID="RegisterUserWizardStep" runat="server" />
        </WizardSteps>
    </asp:CreateUserWizard>
    <p><a href="Default.aspx">Home</a></p>
    </form>
</body>
</html>
