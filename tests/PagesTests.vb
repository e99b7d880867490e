''' <summary>
''' Requests pages from the shared site fixture and checks that each one answers 200 with its form
''' tag and heading.
''' </summary>
<Collection("site")>
Public Class PagesTests
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub HomePageAnswersInsideTheMasterPage()
        ' An empty path asks for the site root.
        Dim response = Site.Get("")
        Dim html = response.Content.ReadAsStringAsync().Result
        Assert.Equal(200, CInt(response.StatusCode))
        ' The root request is served by index.aspx inside the master page, which prefixes the form
        ' id with ctl00_.
        Assert.Contains("<form method=""post"" action=""index.aspx"" id=""ctl00_form1"">", html)
        Assert.Contains("<h1>DalvaDex</h1>", html)
    End Sub

    <Theory>
    <InlineData("conn.aspx", "Connection")>
    <InlineData("lang.aspx", "Language")>
    <InlineData("test-lightbox.aspx", "Lightbox test")>
    <InlineData("products-func-color.aspx", "Products by colour")>
    <InlineData("products-func-color-not-found.aspx", "Colour not found")>
    <InlineData("products-func-customize.aspx", "Customize products")>
    <InlineData("products-func-default.aspx", "Products")>
    Public Sub StandAlonePageAnswersWithItsFormAndHeading(page As String, heading As String)
        Dim response = Site.Get(page)
        Dim html = response.Content.ReadAsStringAsync().Result
        Assert.Equal(200, CInt(response.StatusCode))
        ' Stand-alone pages post to themselves and keep the bare form1 id, since no master page
        ' renames it.
        Assert.Contains("<form method=""post"" action=""" & page & """ id=""form1"">", html)
        Assert.Contains("<h1>" & heading & "</h1>", html)
    End Sub
End Class
