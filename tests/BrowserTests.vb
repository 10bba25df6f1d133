Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome
Imports OpenQA.Selenium.Support.UI
Imports Xunit

' A clerk's round in headless Chromium: insurance and TPA lookups, bill dates from the pickers,
' search, a patient's photo, Select All, Create Batch, Clear.
<Collection("Site")>
Public Class BrowserTests
    Implements IDisposable

    Private ReadOnly browser As ChromeDriver
    ''' <summary>
    ''' Until polls for up to 20 seconds. Stale-element errors are ignored because a postback
    ''' replaces the elements while a condition is being polled.
    ''' </summary>
    Private ReadOnly wait As WebDriverWait

    Public Sub New(site As Site)
        site.ResetData()
        Dim options As New ChromeOptions() With {.BinaryLocation = "/usr/bin/chromium"}
        ' Each test instance gets a new temporary profile directory, so no cookies or page state
        ' carry over. The other flags cut the browser's background network traffic.
        options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-quic", "--no-first-run",
                             "--disable-background-networking", "--disable-component-update", "--disable-sync",
                             "--user-data-dir=" & IO.Directory.CreateTempSubdirectory().FullName)
        browser = New ChromeDriver(ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver"), options)
        wait = New WebDriverWait(browser, TimeSpan.FromSeconds(20))
        wait.IgnoreExceptionTypes(GetType(StaleElementReferenceException))
    End Sub

    Private Sub PickDate(input As String, month As Integer, day As Integer)
        browser.FindElement(By.CssSelector(input)).Click()
        browser.FindElement(By.CssSelector(".ui-datepicker-year option[value='2026']")).Click()
        browser.FindElement(By.CssSelector(".ui-datepicker-month option[value='" & month & "']")).Click()
        browser.FindElement(By.XPath("//table[contains(@class,'ui-datepicker-calendar')]//a[text()='" & day & "']")).Click()
    End Sub

    Private Sub PickFromLookup(input As String, text As String)
        browser.FindElement(By.CssSelector(input)).SendKeys(text)
        ' FirstOrDefault returns Nothing until a suggestion is visible, which keeps Until polling.
        ' The first visible suggestion is then clicked.
        wait.Until(Function(b) b.FindElements(By.CssSelector(".ui-autocomplete li")).FirstOrDefault(Function(item) item.Displayed)).Click()
    End Sub

    Private Function ListedBills() As String
        ' Reads the live value property of each hidden bill input and joins them with spaces. The
        ' result is "" when no claim is listed.
        Return String.Join(" ", browser.FindElements(By.CssSelector("input[id*='hidBillNO']")).Select(Function(e) e.GetDomProperty("value")))
    End Function

    <Fact>
    Public Sub ClerkFindsATpasClaimsAndBatchesThem()
        browser.Navigate().GoToUrl(Site.Url)
        PickFromLookup(".TXTINSURANCE", "gulf")
        Assert.Equal("IN02", browser.FindElement(By.CssSelector(".INSCODE")).GetDomProperty("value"))
        ' Typing after a pick must clear the insurance code, so the code only ever belongs to a
        ' chosen entry.
        browser.FindElement(By.CssSelector(".TXTINSURANCE")).SendKeys(" x")
        Assert.Equal("", browser.FindElement(By.CssSelector(".INSCODE")).GetDomProperty("value"))
        PickFromLookup(".TPANAME", "apex")
        Assert.Equal("Apex Health TPA", browser.FindElement(By.CssSelector(".TPANAME")).GetDomProperty("value"))
        Assert.Equal("TP01", browser.FindElement(By.CssSelector(".TPACODE")).GetDomProperty("value"))
        PickDate(".FDATE", 10, 1)
        PickDate(".TDATE", 11, 5)
        Assert.Equal("01 Nov 2026", browser.FindElement(By.CssSelector(".FDATE")).GetDomProperty("value"))
        browser.FindElement(By.CssSelector("input[id$='btnSearch']")).Click()
        ' The search is a postback, so the test waits for the bills to appear instead of reading
        ' at once.
        wait.Until(Function(b) ListedBills() <> "")
        ' These are TP01's claims dated 1 November to 5 December 2026.
        Assert.Equal("B1001 B1002 B1007 B1009", ListedBills())
        browser.FindElement(By.CssSelector("img.PLink[data-ptno='PT1001']")).Click()
        Assert.EndsWith("/Img/patients/PT1001.png", browser.FindElement(By.CssSelector("img[id$='imgPhoto']")).GetDomProperty("src"))
        browser.FindElement(By.CssSelector(".chkAll")).Click()
        ' Select All must tick every box in the batch grid.
        Assert.All(browser.FindElements(By.CssSelector(".grdBatch .chk input")), Sub(box) Assert.True(box.Selected))
        browser.FindElement(By.CssSelector("input[id$='btnGenerate']")).Click()
        ' ExpectedAlert returns Nothing while no alert is open, so Until keeps waiting for the
        ' confirmation.
        Dim message As IAlert = wait.Until(Function(b) ExpectedAlert(b))
        Assert.Equal("Batch 1 created with 4 claims.", message.Text)
        message.Accept()
        ' All four listed claims were batched, so the list is now empty.
        Assert.Equal("", ListedBills())
        browser.FindElement(By.CssSelector("input[id$='btnClear']")).Click()
        ' Clear posts back, so the test waits until the TPA name is empty before checking the
        ' code.
        wait.Until(Function(b) b.FindElement(By.CssSelector(".TPANAME")).GetDomProperty("value") = "")
        Assert.Equal("", browser.FindElement(By.CssSelector(".TPACODE")).GetDomProperty("value"))
    End Sub

    Private Shared Function ExpectedAlert(browser As IWebDriver) As IAlert
        Try
            Return browser.SwitchTo().Alert()
        Catch ex As NoAlertPresentException
            Return Nothing
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Quit closes the browser and ends the driver session after each test.
        browser.Quit()
    End Sub
End Class
