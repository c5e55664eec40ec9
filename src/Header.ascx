<%@ Control Language="vb" Inherits="SAXT.Header" %>
<h1>SAXT</h1>
