<%@ Control Inherits="samm_componentes.controles_equ_inc_pendientesCampana" %>
<%@ Register TagPrefix="samm" Namespace="samm_controles" Assembly="sammcomponentes" %>
<samm:controles_grilla ID="griEquipos" runat="server" />
