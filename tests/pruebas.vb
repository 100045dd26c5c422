Imports System.Net.Http
Imports Microsoft.VisualStudio.TestTools.UnitTesting

<TestClass> Public Class pruebas
    ''' <summary>
    ''' Requires a site already serving pop.aspx on local port 8080; each .Result blocks until its
    ''' request finishes.
    ''' </summary>
    <TestMethod> Public Sub s_unificarContacto()
        Dim l_cli As New HttpClient
        Dim l_str = l_cli.GetStringAsync("http://127.0.0.1:8080/pop.aspx?id=42").Result
        StringAssert.Contains(l_str, "Origen: 42")
        ' Matches the lowercase text "checkbox", as found in a rendered input's type attribute.
        StringAssert.Contains(l_str, "checkbox")
        ' A blank id must give a non-success HTTP status.
        Assert.IsFalse(l_cli.GetAsync("http://127.0.0.1:8080/pop.aspx?id=").Result.IsSuccessStatusCode)
    End Sub
End Class
