<%@ Application Language="C#" Inherits="CodeView.Global_asax" %>
