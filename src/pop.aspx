<%@ Page Inherits="samm_componentes.pop" %>
<form runat="server"></form>
