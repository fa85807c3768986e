' The highlights data that the start page keeps in the session for the two message pages.
Public Class DadosDestaques
    Implements IDadosDestaques

    Public Property Mensagem1 As String Implements IDadosDestaques.Mensagem1
    Public Property Mensagem2 As String Implements IDadosDestaques.Mensagem2
    Public Property PodeEditar1 As Boolean Implements IDadosDestaques.PodeEditar1
    Public Property PodeEditar2 As Boolean Implements IDadosDestaques.PodeEditar2
End Class
