<%@ Page Language="C#" AutoEventWireup="false" Inherits="Destaques.Mensagem2" %>
<%@ Register Assembly="Telerik.Web.UI" Namespace="Telerik.Web.UI" TagPrefix="telerik" %>
<!DOCTYPE html>
<html>
<head><title>Mensagem 2</title></head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
        <telerik:RadEditor ID="RadEditor1" runat="server" />
    </form>
</body>
</html>
