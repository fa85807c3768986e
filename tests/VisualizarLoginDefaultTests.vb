' The footer control's jobs: PopulateForm styles it and loads the logo; a click on the logo opens
' the company site.
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class VisualizarLoginDefaultTests
    <Fact>
    Public Sub PopulateForm_MostraOAnoAsCoresEOLogo()
        Using rodape As New VisualizarLoginDefault()
            rodape.PopulateForm(New MenuDestaquesVM.LoginFooter With {.corFundo = Color.Navy, .corFooter = Color.DarkOrange})

            ' The year is read at test time, from the same clock the control uses.
            Assert.Contains("© " & Now.Year & " -", rodape.lbl_copyright.Text)
            Assert.Equal(Color.Navy, rodape.BackColor)
            Assert.Equal(Color.DarkOrange, rodape.PnlFooter.BackColor)
            ' Docked at the bottom and 30 high, the panel starts at y 170 and ends at 200.
            Assert.Equal(New Rectangle(0, 170, 690, 30), rodape.PnlFooter.Bounds)
            ' Checks that the embedded logo was loaded, by its 141 by 40 size.
            Assert.Equal(New Size(141, 40), rodape.pb_logoGalmelio.BackgroundImage.Size)
        End Using
    End Sub

    <Fact>
    Public Sub CliqueNoLogo_AbreOSiteDaEmpresa()
        Dim consola As New StringWriter()
        Dim anterior = Console.Out
        Console.SetOut(consola)
        Try
            Using rodape As New VisualizarLoginDefault()
                ' OnClick is protected on Control, so it is called through reflection to act as a
                ' click.
                Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                onClick.Invoke(rodape.pb_logoGalmelio, {EventArgs.Empty})
            End Using
        Finally
            Console.SetOut(anterior)
        End Try
        Assert.Equal("http://www.empresa.example/", consola.ToString().Trim())
    End Sub
End Class
