<%@ Application Inherits="SAXT.Global_asax" Language="vb" %>
