''' <summary>
''' Posts the products page's search forms back through the fixture and checks the 302 redirect that
''' each button builds, then checks the colour list and the backup page markup. Field is the prefix
''' the master page gives to content controls, so the posted names match the rendered ones.
''' </summary>
<Collection("site")>
Public Class ProductsTests
    Private Const Field As String = "ctl00$ContentPlaceHolder1$"
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    <Theory>
    <InlineData("sofa", "/products.aspx?search=sofa#review")>
    <InlineData("R&B #1+50%", "/products.aspx?search=R%26B+%231%2b50%25#review")>
    Public Sub QuickSearchRedirectsWithTheTypedText(text As String, expected As String)
        Dim response = Site.PostBack("products.aspx", New Dictionary(Of String, String) From {
            {Field & "txtSearch", text}, {Field & "btnSearch", "Search"}})
        Assert.Equal(302, CInt(response.StatusCode))
        Assert.Equal(expected, response.Headers.Location.OriginalString)
    End Sub

    <Theory>
    <InlineData("2", "Purple", "Modern", "Used", "/products.aspx?Power=1&Step=2&Color=Purple&Style=Modern&Status=Used#review")>
    <InlineData("3", Nothing, Nothing, Nothing, "/products.aspx?Power=1&Step=3#review")>
    Public Sub PowerSearchRedirectsWithTheChosenFiltersOnly(stepValue As String, color As String, style As String, status As String, expected As String)
        Dim fields As New Dictionary(Of String, String) From {{Field & "ddlStep", stepValue}, {Field & "btnPowerSearch", "Power search"}}
        If color IsNot Nothing Then fields(Field & "ddlColor") = color
        If style IsNot Nothing Then fields(Field & "ddlStyle") = style
        If status IsNot Nothing Then fields(Field & "ddlStatus") = status
        Dim response = Site.PostBack("products.aspx", fields)
        Assert.Equal(302, CInt(response.StatusCode))
        Assert.Equal(expected, response.Headers.Location.OriginalString)
    End Sub

    <Fact>
    Public Sub ColourItemsCarryTheirTintOnEveryRequest()
        ' Runs once on the first GET and once after a bare postback, so the tint must survive
        ' postback too.
        For Each response In {Site.Get("products.aspx"), Site.PostBack("products.aspx", New Dictionary(Of String, String))}
            Dim html = response.Content.ReadAsStringAsync().Result
            Assert.Equal(200, CInt(response.StatusCode))
            Assert.Contains("<option value=""Black"" style=""color:Black"">", html)
            Assert.Contains("<option value=""Purple"" style=""color:#8e35ef"">", html)
            Assert.Contains("<option value=""Pink"" style=""color:#F660AB"">", html)
        Next
    End Sub

    <Fact>
    Public Sub BackupPageShowsTheSameFormPostingToItself()
        Dim response = Site.Get("products-backup.aspx")
        Dim html = response.Content.ReadAsStringAsync().Result
        Assert.Equal(200, CInt(response.StatusCode))
        Assert.Contains("<form method=""post"" action=""products-backup.aspx"" id=""ctl00_form1"">", html)
        Assert.Contains("name=""ctl00$ContentPlaceHolder1$btnPowerSearch""", html)
    End Sub
End Class
