' Styles the login footer from the caller's model, applying its two colours and loading the logo,
' and opens the company site when the logo is clicked.
Imports Gizmox.WebGUI.Forms

Public Class VisualizarLoginDefault
    Inherits GalmelioMais.Gizmox.UserControlBase

    Public Sub PopulateForm(p As MenuDestaquesVM.LoginFooter)
        ' Rebuilt on each call so the year shown is the server's current year, not the one fixed
        ' in the designer text.
        lbl_copyright.Text = "Empresa Exemplo - Sistemas de Informação© " & Now.Year & " - Todos os direitos reservados"
        BackColor = p.corFundo
        PnlFooter.BackColor = p.corFooter
        pb_logoGalmelio.BackgroundImage = MyResources.GetImage(MyResourcesImages.logoGalmelio)
    End Sub

    Private Sub pb_logoGalmelio_Click(sender As Object, e As EventArgs) Handles pb_logoGalmelio.Click
        Link.Open("http://www.empresa.example/")
    End Sub

End Class
