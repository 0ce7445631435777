<%@ Page Language="C#" AutoEventWireup="false" Inherits="Prototype1.Confirm" %>
<!DOCTYPE html>
<html>
<head><title>Thank you</title></head>
<body>
    <h1>Thank you</h1>
    <p>Your request has been received.</p>
    <p><a href="Default.aspx">Home</a></p>
</body>
</html>
