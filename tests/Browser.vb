Imports OpenQA.Selenium.Chrome

''' <summary>Debian's headless Chromium, driven through its chromedriver; nothing is downloaded.</summary>
Public Class Browser
    Implements IDisposable

    Public ReadOnly Driver As ChromeDriver

    Public Sub New()
        ' Chromium is taken from the system path, and chromedriver from /usr/bin.
        Dim options As New ChromeOptions With {.BinaryLocation = "/usr/bin/chromium"}
        ' Each Browser gets a fresh temporary profile, so tests sharing one fixture share its
        ' cookies and state. The networking, update and sync switches stop the browser making
        ' requests of its own.
        options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-quic", "--no-first-run",
                             "--disable-background-networking", "--disable-component-update", "--disable-sync",
                             "--user-data-dir=" & Directory.CreateTempSubdirectory().FullName)
        Driver = New ChromeDriver(ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver"), options)
    End Sub

    ''' <summary>Opens the page and types into each box that values names, by ID.</summary>
    Public Sub Fill(values As IDictionary(Of String, String))
        Driver.Navigate().GoToUrl(PageUrl)
        For Each pair In values
            Dim box = Driver.FindElement(By.Id(pair.Key))
            If box.TagName = "select" Then
                ' A select gets the option whose value attribute equals the text, e.g. "Idaho".
                ' Other boxes get the text typed after whatever they already hold.
                box.FindElement(By.CssSelector("option[value='" & pair.Value & "']")).Click()
            Else
                box.SendKeys(pair.Value)
            End If
        Next
    End Sub

    ''' <summary>
    ''' xUnit disposes a class fixture once, after every test of that class has run.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Driver.Quit()
    End Sub
End Class
