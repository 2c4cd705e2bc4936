<%@ Application Codebehind="Global.asax.vb" Inherits="WebApp.Global_asax" Language="C#" %>
