Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

Public Class SiteMasterTests
    <Fact>
    Public Sub ContentPageFillsTheLayoutsHeadAndForm()
        Dim response = New HttpClient().GetAsync("http://127.0.0.1:8080/Default.aspx").Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Dim page = response.Content.ReadAsStringAsync().Result
        ' Singleline lets . cross newlines, so the meta tag may sit anywhere between the head
        ' tags.
        Assert.Matches(New Regex("<head>.*<meta name=""description"" content=""Northwind customers"" />.*</head>", RegexOptions.Singleline), page)
        ' The h1 must lie inside the form, which lies inside body.
        Assert.Matches(New Regex("<body>.*<form [^>]*>.*<h1>Northwind customers</h1>.*</form>.*</body>", RegexOptions.Singleline), page)
    End Sub
End Class
