''' <summary>
''' The page script's jobs, reached with the mouse and keys in headless Chromium (Debian's
''' chromium and chromium-driver) against the running page.
''' </summary>
Public Class BrowserTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own instance of this class under xUnit, so every test drives its own
    ''' Chromium and Dispose quits it afterwards.
    ''' </summary>
    Private ReadOnly browser As ChromeDriver

    Public Sub New()
        Dim options As New ChromeOptions()
        options.BinaryLocation = "/usr/bin/chromium"
        ' The fixed 1600x900 window keeps the page's layout the same on any host, which the
        ' Displayed checks below depend on.
        options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-dev-shm-usage", "--disable-background-networking",
                             "--disable-component-update", "--disable-sync", "--no-first-run", "--window-size=1600,900")
        browser = New ChromeDriver(ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver"), options)
        ' Every test starts on a freshly loaded page, so no test sees another's search or ticks.
        browser.Navigate().GoToUrl(PageSession.Url)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Quit closes every window the driver opened, including a detail window left open by a
        ' failing test.
        browser.Quit()
    End Sub

    ''' <summary>Waits until the page's async postback has answered and the condition holds.</summary>
    Private Sub WaitFor(condition As String)
        ' With the 100 ms sleep, this gives about 200 polls before the timeout.
        Dim until As Date = Date.Now.AddSeconds(20)
        ' The condition is spliced in as a JavaScript expression and must be valid script. Because
        ' && short-circuits, it is only evaluated once the PageRequestManager reports no async
        ' postback in flight. The page must have loaded Sys.WebForms, or the script throws.
        Do Until CBool(browser.ExecuteScript("return !Sys.WebForms.PageRequestManager.getInstance().get_isInAsyncPostBack() && (" & condition & ");"))
            If Date.Now > until Then Throw New TimeoutException(condition)
            Threading.Thread.Sleep(100)
        Loop
    End Sub

    Private Function Element(css As String) As IWebElement
        ' FindElement throws rather than returning Nothing, so a missing element fails the test at
        ' once.
        Return browser.FindElement(By.CssSelector(css))
    End Function

    Private Sub ProcessAll()
        ' Enter in the empty name box runs a search over everyone, and the wait lasts until the
        ' patient table exists.
        Element("#txtPatientName").SendKeys(Keys.Enter)
        WaitFor("document.getElementById('tblPatientDetails') !== null")
        ' The repeater names its rows ctl01, ctl02 and so on, so this ticks the first two patients
        ' before Process builds tblApproximate.
        Element("input[name='rptPatientDetails$ctl01$chkSelect']").Click()
        Element("input[name='rptPatientDetails$ctl02$chkSelect']").Click()
        Element("#btnProcess").Click()
        WaitFor("document.getElementById('tblApproximate') !== null")
    End Sub

    <Fact>
    Public Sub HeadCellsTotalAndBalanceReachTheirHiddenButtons()
        ProcessAll()

        ' Clicking a cell reaches the hidden button named in its data-button attribute. The checks
        ' then read the hidden fields that the postback set for that row.
        Element("#tblApproximate tr:nth-of-type(2) td[data-button=btnVisit]").Click()
        WaitFor("document.getElementById('tblVisit') !== null")
        Assert.Equal("IP26002", Element("#hfIpNo").GetAttribute("value"))
        Assert.Equal("CREDIT", Element("#hidSelPtctype").GetAttribute("value"))

        Element("#tblApproximate tr:nth-of-type(1) td[data-button=btload]").Click()
        WaitFor("document.getElementById('trSum') !== null")
        Assert.Equal("3500.00", Element("#hftotRoomRent").GetAttribute("value"))
        Assert.True(Element("#btnSummary").Displayed)
        ' Scrolls to the page end before clicking btnDetail.
        browser.ExecuteScript("window.scrollTo(0, document.body.scrollHeight);")
        Element("#btnDetail").Click()
        ' The detail opens in a second window. The driver stays on the closed window until it is
        ' switched back to handle 0.
        browser.SwitchTo().Window(browser.WindowHandles(1))
        Assert.Contains("Appendectomy", browser.FindElement(By.TagName("body")).Text)
        browser.Close()
        browser.SwitchTo().Window(browser.WindowHandles(0))

        Element("#tblApproximate tr:nth-of-type(1) td[data-button=btpay]").Click()
        WaitFor("document.getElementById('ptpayment').style.display === 'block'")
        Assert.Contains("16250.00", Element("#ptpayment").Text)
    End Sub

    <Fact>
    Public Sub ExcludeAdvanceTickRecomputesTheList()
        ProcessAll()

        Element("#chkAdvance").Click()
        ' tblApproximate already exists, so the wait polls for the recomputed cell text instead of
        ' for the table.
        WaitFor("document.querySelector('#tblApproximate tr:nth-of-type(2) td[data-button=btpay]').textContent.trim() === '18000.00'")
    End Sub

    <Fact>
    Public Sub SearchBarKeysBoxesAndCloseImage()
        Element("#txtdoctor").SendKeys("Meera")
        ' Clicking into another box moves focus off txtdoctor, which is what fires this search.
        Element("#txtPatientID").Click()
        WaitFor("document.querySelectorAll('#tblPatientDetails tr[id=dvChildFooter]').length === 2")

        Element("#chkFrom").Click()
        Assert.True(Element("#txtDateFrom").Enabled)
        Element("#txtDateFrom").SendKeys("05/12/2026")
        ' The date narrows the two Meera rows to one only because chkFrom was ticked first.
        Element("#txtDateFrom").SendKeys(Keys.Enter)
        WaitFor("document.querySelectorAll('#tblPatientDetails tr[id=dvChildFooter]').length === 1")

        Element("#btnDialogClose").Click()
        WaitFor("document.getElementById('tblPatientDetails') === null")
        Assert.Equal("", Element("#txtdoctor").GetAttribute("value"))
    End Sub

    <Fact>
    Public Sub ExportButtonAppearsWithTheGridsRows()
        ' Checked on the first render, before any grid rows exist.
        Assert.False(Element("#btnExportExcel").Displayed)

        ProcessAll()

        Assert.True(Element("#btnExportExcel").Displayed)
    End Sub
End Class
