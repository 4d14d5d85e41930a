''' <summary>
''' Fetches the page over plain HTTP and checks its raw HTML. It expects the title built from
''' WebSiteName, the autotab script, both as a link and as a served file, the TabNext handlers, the
''' watermark placeholders, two dropdown options and the submit button.
''' </summary>
Public Class PageTests
    <Fact>
    Public Async Function PageOpensWithTitleFieldsAndAutotabScript() As Task
        Using http As New HttpClient()
            Dim response = Await http.GetAsync(PageUrl)
            Assert.Equal(Net.HttpStatusCode.OK, response.StatusCode)
            Dim html = Await response.Content.ReadAsStringAsync()

            Dim title = Regex.Match(html, "<title>(.*?)</title>", RegexOptions.Singleline)
            ' The expected title is the setting followed directly by "Contact Us", compared after
            ' trimming whitespace inside the tag.
            Assert.Equal(AppSetting("WebSiteName") & "Contact Us", title.Groups(1).Value.Trim())

            Assert.Contains("<script src=""Controls/autotab.js""", html)
            ' The path resolves against the page URL, so the script is fetched from beside
            ' contactus.aspx.
            Dim script = Await http.GetAsync(New Uri(New Uri(PageUrl), "Controls/autotab.js"))
            Assert.Equal(Net.HttpStatusCode.OK, script.StatusCode)
            Assert.Contains("function TabNext(", Await script.Content.ReadAsStringAsync())

            ' The handler's single quotes appear as &#39; in the HTML. Each phone box names the
            ' next box to focus.
            Assert.Contains("onKeyUp=""TabNext(this, &#39;up&#39;, 3, this.form.txtPrefix)""", html)
            Assert.Contains("onKeyUp=""TabNext(this, &#39;up&#39;, 3, this.form.txtExtension)""", html)
            For Each watermark In {"First Name", "Last Name", "Address", "City", "Zip Code", "Area", "Prefix", "E-mail", "Your question"}
                Assert.Contains("placeholder=""" & watermark & """", html)
            Next
            Assert.Contains("<option value=""Wyoming"">Wyoming</option>", html)
            Assert.Contains("<option value=""Shipping"">Shipping</option>", html)
            Assert.Contains("type=""submit"" name=""btnSubmit"" value=""Submit""", html)
        End Using
    End Function
End Class
