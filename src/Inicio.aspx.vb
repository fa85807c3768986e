' The start page: keeps the two highlight messages that the user typed in the session, where
' Mensagem1.aspx and Mensagem2.aspx read them.
Imports System.Web.UI.WebControls

Public Class Inicio
    Inherits System.Web.UI.Page

    Protected WithEvents txtMensagem1 As TextBox
    Protected WithEvents txtMensagem2 As TextBox
    Protected WithEvents btnGuardar As Button

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Session(globaisx.SESSION_KEYDestaques) = New DadosDestaques With {.Mensagem1 = txtMensagem1.Text, .Mensagem2 = txtMensagem2.Text}
    End Sub
End Class
