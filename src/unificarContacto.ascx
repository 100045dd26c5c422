<%@ Control Inherits="samm_componentes.controles_ter_pop_unificarContacto" %>
<%@ Register TagPrefix="u" Namespace="samm_controles" Assembly="sammcomponentes" %>
<u:controles_general_unificar ID="uni_unificar" runat="server" />
