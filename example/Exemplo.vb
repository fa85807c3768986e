' Shows the footer control as its host program would, in a window, with the two colours named on
' the command line: Exemplo.exe Navy DarkOrange
Imports System.Drawing
Imports System.Windows.Forms

Module Exemplo
    Sub Main(args As String())
        Dim rodape As New Destaques.VisualizarLoginDefault()
        rodape.PopulateForm(New Destaques.MenuDestaquesVM.LoginFooter With {.corFundo = Color.FromName(args(0)), .corFooter = Color.FromName(args(1))})
        Dim janela As New Form With {.Text = "Destaques", .ClientSize = rodape.Size}
        janela.Controls.Add(rodape)
        Application.Run(janela)
    End Sub
End Module
