<%@ Page Title="Northwind" Language="C#" MasterPageFile="~/Site.Master" %>
<asp:Content ContentPlaceHolderID="HeadContent" runat="server"><meta name="description" content="Northwind customers" /></asp:Content>
<asp:Content ContentPlaceHolderID="MainContent" runat="server"><h1>Northwind customers</h1></asp:Content>
