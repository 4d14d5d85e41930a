Public Class BrowserTests
    Implements IClassFixture(Of Browser)

    Private ReadOnly browser As Browser

    Private Shared Function Form() As Dictionary(Of String, String)
        Return New Dictionary(Of String, String) From {
            {"txtFirstName", "Ann"}, {"txtLastName", "O'Brien & Sons"}, {"txtAddress", "1 Main St"},
            {"txtAddress2", "Suite 2"}, {"txtCity", "Springfield"}, {"ddlStates", "Illinois"},
            {"txtZipcode", "62701"}, {"txtArea", "555"}, {"txtPrefix", "123"}, {"txtExtension", "4567"},
            {"txtEmail", "ann@example.com"}, {"ddlQuestions", "Shipping"}, {"txtQuestion", "Where is my ""blue"" order?"}}
    End Function

    Public Sub New(browser As Browser)
        Me.browser = browser
    End Sub

    <Fact>
    Public Sub SubmitSendsOneEncodedMailAndShowsThankYou()
        Dim before = Mails().Length
        browser.Fill(Form())
        browser.Driver.FindElement(By.Id("btnSubmit")).Click()

        Dim wait As New Support.UI.WebDriverWait(browser.Driver, TimeSpan.FromSeconds(30))
        Dim popup = wait.Until(Function(d) d.FindElements(By.Id("myModalPopup_pnlPopup")).FirstOrDefault())
        Assert.Contains("Thank You", popup.Text)
        Dim received = Mails()
        Assert.Equal(before + 1, received.Length)
        ' The body comes quoted-printable: join its soft line breaks and decode its =XX bytes.
        Dim mail = Regex.Replace(File.ReadAllText(received.Last()), "=\r?\n", "")
        mail = Regex.Replace(mail, "=([0-9A-F]{2})", Function(m) ChrW(Convert.ToInt32(m.Groups(1).Value, 16)))
        Assert.Matches("(?m)^To: ""?Obsalia Fulfillment Center""? <" & AppSetting("ContactUsEmail") & ">", mail)
        Assert.Matches("(?m)^From: ""?Ann O'Brien & Sons""? <ann@example.com>", mail)
        Assert.Matches("(?m)^Subject: Obsalia Fulfillment Center Question", mail)
        Assert.Contains("O&#39;Brien &amp; Sons", mail)
        Assert.Contains("Where is my &quot;blue&quot; order?", mail)
        Assert.Contains("555-123-4567", mail)

        popup.FindElement(By.Id("myModalPopup_btnOK")).Click()
        Assert.False(popup.Displayed)
    End Sub
End Class
