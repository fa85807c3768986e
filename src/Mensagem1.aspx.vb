' When the page loads, copies the first highlight message from the shared session data object into
' the rich-text editor and also stores it under its own session key.
Imports System.Web

Public Class Mensagem1
    Inherits Gizmox.WebGUI.Forms.Hosts.AspPageBase
    Private ReadOnly Property SessaoDados As IDadosDestaques
        Get
            ' Each access repeats the session lookup; if the stored object is not an
            ' IDadosDestaques, the conversion throws.
            Return Me.Session(globaisx.SESSION_KEYDestaques)
        End Get
    End Property
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Without session data, neither the session key nor the editor is set.
        If (SessaoDados Is Nothing) Then
            Return
        End If
        HttpContext.Current.Session("Mensagem1") = SessaoDados.Mensagem1

        RadEditor1.Content = SessaoDados.Mensagem1
    End Sub
End Class
