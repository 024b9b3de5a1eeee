<%@ Page Language="VB" MasterPageFile="~/masterpage-landing.master" %>
<asp:Content ContentPlaceHolderID="head" runat="server"><title>Example Tire Corp.</title></asp:Content>
<asp:Content ContentPlaceHolderID="ContentPlaceHolder1" runat="server"><p>Welcome to Example Tire Corp.</p></asp:Content>
