Imports System.Net
Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>
''' IClassFixture makes xUnit build one Site and share it across every test here, so the server
''' starts and stops once per class.
''' </summary>
Public Class CRMHomeTests
    Implements IClassFixture(Of Site)

    Private ReadOnly site As Site

    Public Sub New(site As Site)
        Me.site = site
    End Sub

    <Fact>
    Public Sub LaysOutTheContentPage()
        ' SignIn passes the name and designation in lower case and returns the HTML of the page
        ' the sign-in redirects to.
        Dim page = site.SignIn("john smith", "sales manager")
        Assert.Matches("<title>\s*Customer Relationship Management\s*</title>", page)
        ' These patterns check that the stylesheet links, the meta tag and the body appear in this
        ' order.
        Assert.Matches("custom.css"" rel=""stylesheet"" />\s*<link href=""../CSS/jquery.datetimepicker.css""", page)
        Assert.Matches("pagination.css"" rel=""stylesheet"" type=""text/css"" />\s*</head>\s*" &
                       "<meta name=""crm-page"" content=""CRM home"" />\s*<body>", page)
        Assert.Matches("<!--side_menu_box-->\s*<div>\s*<p>Welcome to the CRM.</p>\s*</div>", page)
    End Sub

    <Fact>
    Public Sub ShowsTheSignedInUser()
        Dim page = site.SignIn("john smith", "sales manager")
        ' The expected text is title-cased, so lower-case input must come back as John Smith.
        Assert.Matches("<span>John Smith</span><br />\s*<span class=""TextNormal"">\s*Sales Manager\s*</span>John Smith\s*<input", page)
        ' With an empty name the spans render empty and no name appears before the input.
        page = site.SignIn("", "sales manager")
        Assert.Matches("<span></span><br />\s*<span class=""TextNormal"">\s*Sales Manager\s*</span>\s*<input", page)
    End Sub

    <Fact>
    Public Sub ServesPageMethods()
        Dim page = site.SignIn("john smith", "sales manager")
        Assert.Contains("PageMethods.set_path(""/CRM/Default.aspx"");", page)
        Using client As New Net.Http.HttpClient()
            ' Takes the first ScriptResource.axd source and HTML-decodes it, since the query
            ' string in the attribute is entity-encoded.
            Dim script = WebUtility.HtmlDecode(Regex.Match(page, "src=""(/ScriptResource\.axd[^""]+)""").Groups(1).Value)
            Dim response = client.GetAsync(Site.Address & script).Result
            Assert.Equal(HttpStatusCode.OK, response.StatusCode)
            Assert.Contains("Sys.Net.WebServiceProxy", response.Content.ReadAsStringAsync().Result)
        End Using
    End Sub
End Class
