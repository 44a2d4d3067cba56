''' <summary>
''' The page as its users open it: over HTTP from the started site, signed in through the web
''' server. SITE_URL points at the site (default http://127.0.0.1:8080).
''' </summary>
Public Class SiteTests

    <Xunit.Fact>
    Public Sub OpenShowsTheFormWithItsTabStrip()
        Dim page = PageClient.Open("bsmith")
        Xunit.Assert.Equal(System.Net.HttpStatusCode.OK, page.Status)
        Xunit.Assert.Contains("<form", page.Html)
        Xunit.Assert.Contains("id=""RadTabStrip1""", page.Html)
    End Sub

End Class
