<Collection("site")>
Public Class IndexTests
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub HomePageAnswersInsideTheMasterPage()
        Dim response = Site.Get("")
        Dim html = response.Content.ReadAsStringAsync().Result
        Assert.Equal(200, CInt(response.StatusCode))
        Assert.Contains("<form method=""post"" action=""index.aspx"" id=""ctl00_form1"">", html)
        Assert.Contains("<h1>DalvaDex</h1>", html)
    End Sub
End Class
