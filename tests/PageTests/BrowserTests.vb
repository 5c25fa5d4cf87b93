Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome
Imports OpenQA.Selenium.Support.UI

''' <summary>
''' The page's script jobs in Debian's headless Chromium, as the signed-in sample user demo\alice.
''' </summary>
<Collection("Site")>
Public Class BrowserTests
    Implements IDisposable

    ''' <summary>
    ''' One headless Chromium per test instance; xUnit builds a new instance for each test, so every
    ''' test gets a fresh browser that Dispose quits.
    ''' </summary>
    Private ReadOnly driver As ChromeDriver
    Private ReadOnly wait As WebDriverWait

    ''' <summary>
    ''' Resets the sample data before starting the browser, so each test begins from the same rows
    ''' whatever an earlier test changed.
    ''' </summary>
    Public Sub New()
        Site.Reset()
        Dim options As New ChromeOptions With {.BinaryLocation = "/usr/bin/chromium"}
        ' Gives a fixed viewport size. The flags that turn off sync, component updates and
        ' background networking keep the browser from making requests of its own while a test
        ' runs.
        options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-quic", "--no-first-run", "--disable-background-networking",
                             "--disable-component-update", "--disable-sync", "--window-size=1600,1200")
        ' Uses the chromedriver in /usr/bin, matching the Chromium binary set above.
        driver = New ChromeDriver(ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver"), options)
        ' Until polls for up to ten seconds and throws WebDriverTimeoutException when time runs
        ' out, which fails the test.
        wait = New WebDriverWait(driver, TimeSpan.FromSeconds(10))
    End Sub

    ''' <summary>
    ''' Quit closes every window and ends the driver process; without it each test would leave a
    ''' browser running.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        driver.Quit()
    End Sub

    ''' <summary>The element of the grid's row with that title whose id contains the part.</summary>
    Private Function InRow(ByVal grid As String, ByVal title As String, ByVal part As String) As IWebElement
        ' Finds a table inside the div with the grid's id, then the row holding a link whose text
        ' equals the title exactly, then a descendant whose id contains "_part_". The underscores
        ' on both sides keep "MaskedPasswordButton" from matching "_MaskedPasswordButton2_".
        ' FindElement returns the first match and throws NoSuchElementException when there is
        ' none.
        Return driver.FindElement(By.XPath("//table[ancestor::div[@id='" & grid & "']]//tr[.//a[text()='" & title & "']]//*[contains(@id, '_" & part & "_')]"))
    End Function

    Private Sub OpenPage()
        driver.Navigate().GoToUrl(Site.Url)
        ' Waits for the document to finish loading and for jQuery to be defined, so the page's
        ' handlers are wired before any click.
        wait.Until(Function(d) CBool(CType(d, IJavaScriptExecutor).ExecuteScript("return document.readyState == 'complete' && typeof jQuery == 'function'")))
    End Sub

    <Fact>
    Public Sub APasswordShowsOnAClickHidesOnTheNextAndAgainAfterTheAutoHideSeconds()
        ' Turns on auto-hide for the signed-in user before the page is opened, so the page renders
        ' with it on.
        Site.Sql("UPDATE Users SET AutoHidePasswords = '1' WHERE UserID = 'demo\alice'")
        OpenPage()
        Dim button As IWebElement = InRow("FavoritePasswordsGrid", "Company Web Site", "MaskedPasswordButton")
        button.Click()
        Assert.Equal("W3b!Admin2024", button.Text)
        button.Click()
        Assert.Equal("********", button.Text)
        button.Click()
        Assert.Equal("W3b!Admin2024", button.Text)
        ' No click happens here. The button must go back to the mask by itself within the wait's
        ' ten seconds, so the auto-hide delay has to stay under that.
        wait.Until(Function(d) button.Text = "********")
    End Sub

    <Fact>
    Public Sub AListThatRequiresAReasonRefusesAnEmptyOneThenShowsThePassword()
        OpenPage()
        ' The "2" variant of the button is the one in a row whose list asks for a reason. The
        ' reason is asked through a browser prompt, which Selenium handles as an alert.
        InRow("RecentPasswordsGrid", "Payroll System", "MaskedPasswordButton2").Click()
        ' A reason of only spaces must count as empty and bring up the refusal message below.
        driver.SwitchTo().Alert().SendKeys("  ")
        driver.SwitchTo().Alert().Accept()
        Assert.Equal("A reason is required to access this password.", driver.SwitchTo().Alert().Text)
        driver.SwitchTo().Alert().Accept()
        driver.SwitchTo().Alert().SendKeys("Month end run")
        driver.SwitchTo().Alert().Accept()
        wait.Until(Function(d) InRow("RecentPasswordsGrid", "Payroll System", "MaskedPasswordButton2").Text = "Pay-r0ll!")
        ' sqlite3 prints the columns joined by "|", so this reads password 3, its activity and its
        ' reason from the newest audit record.
        Assert.Equal("3|Password Viewed|Month end run", Site.Sql("SELECT PasswordID, Activity, Reason FROM Auditing ORDER BY AuditingID DESC LIMIT 1"))
    End Sub

    <Fact>
    Public Sub ACopyGoesToTheClipboardIsAuditedAndShowsUnderRecent()
        OpenPage()
        Dim copy As IWebElement = InRow("FavoritePasswordsGrid", "Database Server", "d_clip_container").FindElement(By.CssSelector("div.multiple"))
        ' Replaces ClipboardJS.copy with a stub that records the text, so the test can read what
        ' would be copied without touching a real clipboard.
        CType(driver, IJavaScriptExecutor).ExecuteScript("window.copied = []; ClipboardJS.copy = function (text) { window.copied.push(text); };")
        copy.Click()
        ' The copy must move Database Server into the first row of the Recent grid; the wait
        ' allows time for the page to update.
        wait.Until(Function(d) d.FindElements(By.XPath("//div[@id='RecentPasswordsGrid']//tr[1]//a[text()='Database Server']")).Count = 1)
        Assert.Equal("2|UserName Copied to Clipboard", Site.Sql("SELECT PasswordID, Activity FROM Auditing ORDER BY AuditingID DESC LIMIT 1"))
        ' from Recent Passwords too, a password whose list needs no reason is copied at once
        CType(driver, IJavaScriptExecutor).ExecuteScript("ClipboardJS.copy = function (text) { sessionStorage.copied = text; };")
        ' The stub now keeps the text in sessionStorage. Unlike a window property, sessionStorage
        ' survives a page reload in the same tab, so the text can still be read after the copy's
        ' postback.
        InRow("RecentPasswordsGrid", "Company Web Site", "ProvideAccessReasonFalseDiv").FindElement(By.CssSelector("div.multiple2")).Click()
        ' Waits on the database rather than the page, since the audit record is what shows the
        ' copy has finished.
        wait.Until(Function(d) Site.Sql("SELECT PasswordID, Activity FROM Auditing ORDER BY AuditingID DESC LIMIT 1") = "1|Password Copied to Clipboard")
        Assert.Equal("W3b!Admin2024", CType(driver, IJavaScriptExecutor).ExecuteScript("return sessionStorage.copied;"))
    End Sub

    <Fact>
    Public Sub TheCopiedValueIsTheDecodedUserName()
        OpenPage()
        ' Stubbing the click of AddAuditLink stops the audit postback, so the page does not reload
        ' and window.copied is still there to read.
        CType(driver, IJavaScriptExecutor).ExecuteScript("window.copied = []; ClipboardJS.copy = function (text) { window.copied.push(text); }; document.getElementById('AddAuditLink').click = function () { };")
        InRow("FavoritePasswordsGrid", "Database Server", "d_clip_container").FindElement(By.CssSelector("div.multiple")).Click()
        ' The row carries the user name in an encoded form, but the text passed to the clipboard
        ' must be the decoded "sa".
        Assert.Equal("sa", CType(driver, IJavaScriptExecutor).ExecuteScript("return window.copied[0];"))
    End Sub

    <Fact>
    Public Sub TheUrlOpensInANewWindow()
        ' Points password 1 at an image served by the same local site, so the new window loads
        ' something real.
        Dim url As String = Site.Url.Replace("/passwords/shared/default.aspx", "/images/site.png")
        Site.Sql("UPDATE Passwords SET URL = '" & url & "' WHERE PasswordID = 1")
        Site.Sql("UPDATE Passwords SET URL = 'javascript:void(0)' WHERE PasswordID = 2")
        OpenPage()
        ' a URL with a script scheme opens no window; the web URL clicked after it does
        CType(driver, IJavaScriptExecutor).ExecuteScript("window.opened = []; var open = window.open; window.open = function (url) { window.opened.push(url); return open.apply(window, arguments); };")
        ' Database Server, with the script URL, is clicked first and Company Web Site second.
        For Each title As String In {"Database Server", "Company Web Site"}
            driver.FindElement(By.XPath("//div[@id='FavoritePasswordsGrid']//tr[.//a[text()='" & title & "']]//a[contains(@href, 'MM_openBrWindow')]")).Click()
        Next
        ' Two handles means the test's own window plus exactly one popup, so the script URL opened
        ' nothing.
        wait.Until(Function(d) d.WindowHandles.Count = 2)
        ' With one recorded entry, the join is just the web URL; a second call would add a space
        ' and another URL.
        Assert.Equal(url, CType(driver, IJavaScriptExecutor).ExecuteScript("return window.opened.join(' ');"))
        driver.SwitchTo().Window(driver.WindowHandles(1))
        Assert.EndsWith("/images/site.png", driver.Url)
    End Sub

    <Fact>
    Public Sub RefusingToConfirmADeleteLeavesTheRow()
        OpenPage()
        Dim root As IWebElement = driver.FindElement(By.XPath("//div[@id='FavoritePasswordsGrid']//tr[.//a[text()='Company Web Site']]//a[@data-value='RootMenu']"))
        root.Click()
        ' From the menu's root link this goes to its parent, then clicks the element around the
        ' "Delete" text.
        root.FindElement(By.XPath("..//span[text()='Delete']/..")).Click()
        Assert.Equal("Are you sure you want to delete this password?", driver.SwitchTo().Alert().Text)
        ' Dismiss answers Cancel to the confirm dialog.
        driver.SwitchTo().Alert().Dismiss()
        ' A fixed half-second gives any request started in spite of the cancel time to reach the
        ' database before the checks.
        System.Threading.Thread.Sleep(500)
        Assert.Equal("1", Site.Sql("SELECT COUNT(*) FROM Passwords WHERE PasswordID = 1"))
        Assert.Single(driver.FindElements(By.XPath("//div[@id='FavoritePasswordsGrid']//a[text()='Company Web Site']")))
    End Sub

    <Fact>
    Public Sub TheLoadingAnimationShowsWhileTheSearchPostsBack()
        OpenPage()
        ' The search box must have focus as soon as the page loads.
        Assert.Equal("RadComboBox1", driver.SwitchTo().ActiveElement().GetAttribute("id"))
        Dim animation As IWebElement = driver.FindElement(By.Id("LoadingAnimation"))
        Assert.False(animation.Displayed)
        ' Stubbing theForm.submit stops the postback from leaving the page, so the animation stays
        ' on screen to be checked.
        CType(driver, IJavaScriptExecutor).ExecuteScript("theForm.submit = function () { };")
        ' Tab leaves the box after the text, which is what starts the search.
        driver.FindElement(By.Id("RadComboBox1")).SendKeys("server" & Keys.Tab)
        Assert.True(animation.Displayed)
        ' With submit stubbed, ajaxRequest can be called and __EVENTTARGET read back afterwards;
        ' it must name the Ajax manager.
        Assert.Equal("RadAjaxManager1", CType(driver, IJavaScriptExecutor).ExecuteScript("ajaxRequest('x'); return theForm.__EVENTTARGET.value;"))
    End Sub

    <Fact>
    Public Sub TheChartDrawsABarForEachOfTheLast30Days()
        OpenPage()
        Assert.Equal(30, driver.FindElements(By.CssSelector("#chart rect.k-bar")).Count)
        ' The waiting overlay stays hidden when there are enough days of records.
        Assert.False(driver.FindElement(By.Id("myOverlay")).Displayed)
        ' the same for a user whose account name has an apostrophe: the page's script takes the name whole
        Site.Sql("INSERT INTO Users (UserID) VALUES ('demo\o''brien'); UPDATE Auditing SET UserID = 'demo\o''brien'")
        ' SignInUser rewrites web.config and restarts the site, so the next page load runs as the
        ' new account.
        Site.SignInUser("demo\o'brien")
        Try
            OpenPage()
            Assert.Equal("demo\o'brien", CType(driver, IJavaScriptExecutor).ExecuteScript("return window.UserID;"))
            Assert.Equal(30, driver.FindElements(By.CssSelector("#chart rect.k-bar")).Count)
        Finally
            ' The Site fixture and its web.config are shared by the whole collection, so the
            ' sample user must be signed back in or later tests would run as this account.
            Site.SignInUser("demo\alice")
        End Try
    End Sub

    <Fact>
    Public Sub TheChartShowsTheWaitingMessageWithFewerThan30DaysOfRecords()
        ' Keeps only records from the last 20 days, so fewer than 30 days of data remain.
        Site.Sql("DELETE FROM Auditing WHERE AuditDate < datetime('now', '-20 days')")
        OpenPage()
        ' No rect at all, so the chart draws neither bars nor axes elements of that kind.
        Assert.Empty(driver.FindElements(By.CssSelector("#chart rect")))
        Assert.True(driver.FindElement(By.Id("myOverlay")).Displayed)
        Assert.Equal("Waiting for 30 days worth of auditing data", driver.FindElement(By.Id("message")).Text.Trim())
    End Sub
End Class
