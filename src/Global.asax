<%@ Application Inherits="vbXSLTSnippet.Global" %>
