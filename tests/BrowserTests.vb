''' <summary>
''' Tests the Contact Us page in one headless browser that all three tests share. Each test starts
''' by loading the page again. The submit test checks three things: exactly one new mail arrives,
''' its headers and HTML-encoded body carry the typed values, and a popup appears that its OK button
''' hides. Another test follows keyboard focus across the phone boxes. The last shows that a missing
''' e-mail blocks the post and sends no mail. The tests count mails with Mails() before and after
''' each action.
''' </summary>
Public Class BrowserTests
    Implements IClassFixture(Of Browser)

    Private ReadOnly browser As Browser

    Private Shared Function Form() As Dictionary(Of String, String)
        ' The values include apostrophes, an ampersand, double quotes and an accented letter, so
        ' the mail's HTML encoding can be checked. The dropdowns take option values.
        Return New Dictionary(Of String, String) From {
            {"txtFirstName", "Ann"}, {"txtLastName", "O'Brien & Sons"}, {"txtAddress", "1 Main St"},
            {"txtAddress2", "Suite 2"}, {"txtCity", "Coeur d'Alène"}, {"ddlStates", "Idaho"},
            {"txtZipcode", "62701"}, {"txtArea", "555"}, {"txtPrefix", "123"}, {"txtExtension", "4567"},
            {"txtEmail", "ann@example.com"}, {"ddlQuestions", "Shipping"}, {"txtQuestion", "Where is my ""blue"" order?"}}
    End Function

    Public Sub New(browser As Browser)
        Me.browser = browser
    End Sub

    <Fact>
    Public Sub SubmitSendsOneEncodedMailAndShowsThankYou()
        ' Counting first lets the test demand exactly one new mail, even when earlier runs left
        ' mail in the folder.
        Dim before = Mails().Length
        browser.Fill(Form())
        browser.Driver.FindElement(By.Id("btnSubmit")).Click()

        Dim wait As New Support.UI.WebDriverWait(browser.Driver, TimeSpan.FromSeconds(30))
        ' Until retries while the lambda returns Nothing, so it waits for the popup to appear
        ' after the postback and fails after 30 seconds.
        Dim popup = wait.Until(Function(d) d.FindElements(By.Id("myModalPopup_pnlPopup")).FirstOrDefault())
        Assert.Contains("Thank You", popup.Text)
        Dim received = Mails()
        Assert.Equal(before + 1, received.Length)
        ' The body comes quoted-printable: join its soft line breaks and decode its =XX bytes.
        Dim mail = Regex.Replace(File.ReadAllText(received.Last()), "=\r?\n", "")
        ' For example, "=E8" becomes ChrW(&HE8), which is "è". Soft breaks are joined first so
        ' that words split over lines are whole again.
        mail = Regex.Replace(mail, "=([0-9A-F]{2})", Function(m) ChrW(Convert.ToInt32(m.Groups(1).Value, 16)))
        ' The display name may come quoted or unquoted. (?m) lets ^ match at the start of each
        ' header line.
        Assert.Matches("(?m)^To: ""?Obsalia Fulfillment Center""? <" & AppSetting("ContactUsEmail") & ">", mail)
        Assert.Matches("(?m)^From: ""?Ann O'Brien & Sons""? <ann@example.com>", mail)
        Assert.Matches("(?m)^Subject: Obsalia Fulfillment Center Question", mail)
        Assert.Contains("O&#39;Brien &amp; Sons", mail)
        Assert.Contains("Where is my &quot;blue&quot; order?", mail)
        Assert.Contains("Coeur d&#39;Al&#232;ne", mail)
        Assert.Contains("555-123-4567", mail)

        popup.FindElement(By.Id("myModalPopup_btnOK")).Click()
        ' The element found before the click is checked again, so the popup must end up hidden on
        ' the same page.
        Assert.False(popup.Displayed)
    End Sub

    <Fact>
    Public Sub PhoneBoxesAdvanceWhenFull()
        browser.Driver.Navigate().GoToUrl(PageUrl)
        browser.Driver.FindElement(By.Id("txtArea")).Click()
        Dim keyboard As New Interactions.Actions(browser.Driver)
        ' Actions types into whatever has focus. "55" leaves the area box short of full, so it
        ' keeps focus. "5123" fills the area box, then the prefix box, and focus ends in the
        ' extension box.
        keyboard.SendKeys("55").Perform()
        Assert.Equal("txtArea", FocusedId())
        keyboard.SendKeys("5123").Perform()
        Assert.Equal("txtExtension", FocusedId())
        Assert.Equal("555", browser.Driver.FindElement(By.Id("txtArea")).GetDomProperty("value"))
        Assert.Equal("123", browser.Driver.FindElement(By.Id("txtPrefix")).GetDomProperty("value"))

        ' Back in a full box, a key that changes nothing leaves the cursor there.
        browser.Driver.FindElement(By.Id("txtArea")).Click()
        keyboard.SendKeys(Keys.ArrowLeft).Perform()
        Assert.Equal("txtArea", FocusedId())
    End Sub

    <Fact>
    Public Sub EmptyRequiredFieldBlocksSubmitAndShowsItsMessage()
        Dim before = Mails().Length
        Dim values = Form()
        values.Remove("txtEmail")
        browser.Fill(values)
        ' A postback loads a new window where this flag is undefined, so reading true afterwards
        ' shows no post happened.
        browser.Driver.ExecuteScript("window.notPosted = true")
        browser.Driver.FindElement(By.Id("btnSubmit")).Click()

        Dim message = browser.Driver.FindElement(By.Id("RequiredFieldValidator10"))
        Assert.True(message.Displayed)
        Assert.Equal("Please enter your e-mail address.", message.Text)
        ' A second validator stays hidden, so only the empty field's message shows.
        Assert.False(browser.Driver.FindElement(By.Id("RequiredFieldValidator1")).Displayed)
        Assert.Equal(True, browser.Driver.ExecuteScript("return window.notPosted"))
        Assert.Empty(browser.Driver.FindElements(By.Id("myModalPopup_pnlPopup")))
        Assert.Equal(before, Mails().Length)
    End Sub

    Private Function FocusedId() As String
        Return browser.Driver.SwitchTo().ActiveElement().GetDomProperty("id")
    End Function
End Class
