<%@ Page Inherits="samm_componentes.ejemplo" %>
<%@ Register TagPrefix="samm" TagName="modelos" Src="equ_inc_modelosCampana.ascx" %>
<%@ Register TagPrefix="samm" TagName="pendientes" Src="equ_inc_pendientesCampana.ascx" %>
<form runat="server">
<samm:modelos ID="modelos" runat="server" />
<samm:pendientes ID="pendientes" runat="server" />
</form>
