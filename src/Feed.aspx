<%@ Page Language="C#" AutoEventWireup="false" Inherits="Prototype1.Feed" %>
