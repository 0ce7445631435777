<%@ Application Language="C#" Inherits="Prototype1.Global_asax" %>
