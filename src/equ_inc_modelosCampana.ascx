<%@ Control Inherits="samm_componentes.forms_equ_inc_modelosCampana" %>
<%@ Register TagPrefix="samm" Namespace="samm_componentes" Assembly="sammcomponentes" %>
<samm:controles_cat_inc_modelosTempario ID="inc_modelosTempario" runat="server" />
