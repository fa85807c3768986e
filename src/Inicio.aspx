<%@ Page Language="C#" AutoEventWireup="false" Inherits="Destaques.Inicio" ValidateRequest="false" %>
<!DOCTYPE html>
<html>
<head><title>Destaques</title></head>
<body>
    <form id="form1" runat="server">
        <p>Mensagem 1 (HTML)<br /><asp:TextBox ID="txtMensagem1" runat="server" TextMode="MultiLine" /></p>
        <p>Mensagem 2 (HTML)<br /><asp:TextBox ID="txtMensagem2" runat="server" TextMode="MultiLine" /></p>
        <asp:Button ID="btnGuardar" runat="server" Text="Guardar" />
        <p><a href="Mensagem1.aspx">Mensagem 1</a> | <a href="Mensagem2.aspx">Mensagem 2</a></p>
    </form>
</body>
</html>
