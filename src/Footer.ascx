<%@ Control Language="vb" Inherits="SAXT.Footer" %>
<hr /><p>SAXT</p>
