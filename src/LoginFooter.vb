' The model of the login footer: its background colour and the colour of its bottom panel.
Namespace MenuDestaquesVM
    Public Class LoginFooter
        Public Property corFundo As Color
        Public Property corFooter As Color
    End Class
End Namespace
