' The message pages' jobs, on the site started as the README does and driven over HTTP with a
' cookie-keeping client, one client a browser session.
Imports System.IO
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

' Runs the start script for the tests of a class, and ends it (with both servers) when they are done.
Public Class Site
    Implements IDisposable

    ''' <summary>
    ''' The first line that the start script prints on its standard output is taken as the site's
    ''' address; the tests resolve every page against it.
    ''' </summary>
    Public ReadOnly Url As String
    Private ReadOnly script As Process

    Public Sub New()
        Dim raiz = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", ".."))
        ' The script runs in the folder two levels above the test binaries. Standard input is
        ' redirected so that Dispose can close it, and standard output so that the address can be
        ' read from it.
        Dim inicio As New ProcessStartInfo("bash", "start") With {.WorkingDirectory = raiz, .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        inicio.EnvironmentVariables("PORT") = "8180"
        script = Process.Start(inicio)
        ' ReadLine blocks until the script prints its first line.
        Url = script.StandardOutput.ReadLine()
        Using cliente As New HttpClient()
            ' Polls up to 60 times, one second apart, so the wait is about a minute. A failed
            ' connection surfaces from Result as an AggregateException, which is swallowed so that
            ' polling goes on. A non-success status also retries.
            For tentativa = 1 To 60
                Try
                    If cliente.GetAsync(Url).Result.IsSuccessStatusCode Then Return
                Catch ex As AggregateException
                End Try
                Threading.Thread.Sleep(1000)
            Next
        End Using
        Throw New TimeoutException("The site did not answer at " & Url)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing standard input is the only signal sent to the script. WaitForExit then waits
        ' with no time limit.
        script.StandardInput.Close()
        script.WaitForExit()
    End Sub
End Class

''' <summary>
''' xUnit builds one Site for this class, which all its tests share. Each test makes its own
''' HttpClient, whose default handler keeps cookies, so each test has its own session.
''' </summary>
Public Class PaginasTests
    Implements IClassFixture(Of Site)

    Private ReadOnly site As Site

    Public Sub New(site As Site)
        Me.site = site
    End Sub

    ' Submits the start page with the two messages, as its form does.
    Private Sub Guardar(cliente As HttpClient, mensagem1 As String, mensagem2 As String)
        ' Collects the page's hidden inputs, but only those whose attributes come in the order
        ' type, name, id, value. A repeated name makes ToDictionary throw.
        Dim campos = Regex.Matches(cliente.GetStringAsync(site.Url).Result, "<input type=""hidden"" name=""([^""]+)"" id=""[^""]*"" value=""([^""]*)""").
            Cast(Of Match)().ToDictionary(Function(m) m.Groups(1).Value, Function(m) m.Groups(2).Value)
        campos("txtMensagem1") = mensagem1
        campos("txtMensagem2") = mensagem2
        ' Posting the button's name is what lets the page raise btnGuardar's Click.
        campos("btnGuardar") = "Guardar"
        cliente.PostAsync(site.Url, New FormUrlEncodedContent(campos)).Result.EnsureSuccessStatusCode()
    End Sub

    ' What the editor of a message page shows.
    Private Function Editor(cliente As HttpClient, pagina As String) As String
        Dim resposta = cliente.GetAsync(New Uri(New Uri(site.Url), pagina)).Result.EnsureSuccessStatusCode()
        Return Regex.Match(resposta.Content.ReadAsStringAsync().Result, "<div id=""RadEditor1"" contenteditable=""true"">(.*?)</div>", RegexOptions.Singleline).Groups(1).Value
    End Function

    <Fact>
    Public Sub Mensagem1_MostraAMensagem1()
        Using cliente As New HttpClient()
            Guardar(cliente, "<b>Primeiro</b> destaque", "Segundo")
            Assert.Equal("<b>Primeiro</b> destaque", Editor(cliente, "Mensagem1.aspx"))
        End Using
    End Sub

    <Fact>
    Public Sub Mensagem2_MostraAMensagem2()
        Using cliente As New HttpClient()
            Guardar(cliente, "Primeiro", "<i>Segundo</i> destaque")
            Assert.Equal("<i>Segundo</i> destaque", Editor(cliente, "Mensagem2.aspx"))
        End Using
    End Sub

    <Fact>
    Public Sub SessaoSemDados_EditoresVazios()
        Using cliente As New HttpClient()
            ' A new client has no session cookie, so nothing was stored for it.
            Assert.Equal("", Editor(cliente, "Mensagem1.aspx"))
            Assert.Equal("", Editor(cliente, "Mensagem2.aspx"))
        End Using
    End Sub

    <Fact>
    Public Sub NovoEnvio_MudaAsDuasPaginas()
        Using cliente As New HttpClient()
            Guardar(cliente, "Antigo 1", "Antigo 2")
            ' The second submit, in the same session, replaces what the first one stored.
            Guardar(cliente, "Novo 1", "Novo 2")
            Assert.Equal("Novo 1", Editor(cliente, "Mensagem1.aspx"))
            Assert.Equal("Novo 2", Editor(cliente, "Mensagem2.aspx"))
        End Using
    End Sub
End Class
