<%@ Page AutoEventWireup="false" Inherits="vbXSLTSnippet.WebForm1" %>
<html>
<body>
<asp:Xml ID="Xml1" runat="server" DocumentSource="books.xml" TransformSource="books.xslt" />
</body>
</html>
