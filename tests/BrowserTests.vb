Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome
Imports OpenQA.Selenium.Interactions
Imports OpenQA.Selenium.Support.UI

''' <summary>The page in headless Chromium, signed in through the sign-in stand-in.</summary>
<Collection("Site")>
Public Class BrowserTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own browser, which Dispose
    ''' quits.
    ''' </summary>
    Private ReadOnly browser As ChromeDriver

    Public Sub New()
        Dim options As New ChromeOptions() With {.BinaryLocation = "/usr/bin/chromium"}
        ' A user-data directory named by a new GUID gives each browser a fresh profile of its own
        ' under the temp path.
        options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-quic", "--no-first-run", "--disable-background-networking", "--disable-component-update", "--disable-sync", "--user-data-dir=" & IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N")))
        ' Logging every browser console level is what lets AssertNoScriptError read script errors
        ' afterwards.
        options.SetLoggingPreference(LogType.Browser, LogLevel.All)
        browser = New ChromeDriver(ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver"), options)
    End Sub

    Private Sub SignIn(query As String)
        browser.Navigate().GoToUrl(Site.Url("SignIn.ashx?UserID=" & Site.NewUser() & query))
    End Sub

    ''' <summary>
    ''' Clicks the element through the page's script: without the application's stylesheets, which
    ''' are not part of this project, some of the header's controls lie under others.
    ''' </summary>
    Private Sub Press(element As IWebElement)
        browser.ExecuteScript("arguments[0].click();", element)
    End Sub

    ''' <summary>
    ''' Clicks a control that posts the form back, then waits until the postback's page has replaced
    ''' this one: until the clicked element has gone stale.
    ''' </summary>
    Private Sub ClickAndWaitForPostBack(element As IWebElement)
        element.Click()
        Dim wait As New WebDriverWait(browser, TimeSpan.FromSeconds(30))
        wait.Until(Function(driver)
                       Try
                           ' Any call on an element whose page has been replaced throws
                           ' StaleElementReferenceException; the attribute read is only a probe,
                           ' and returning False keeps the wait polling until the 30 seconds run
                           ' out.
                           element.GetAttribute("id")
                           Return False
                       Catch ex As StaleElementReferenceException
                           Return True
                       End Try
                   End Function)
    End Sub

    Private Sub AssertNoScriptError()
        ' Uncaught script exceptions reach the console log as messages containing "Uncaught".
        Assert.DoesNotContain(browser.Manage().Logs.GetLog(LogType.Browser), Function(entry) entry.Message.Contains("Uncaught"))
    End Sub

    Private Function Frame() As String
        ' Selenium returns src as a full URL, which is why the tests compare only its end.
        Return browser.FindElement(By.Id("shell_frame")).GetAttribute("src")
    End Function

    <Fact>
    Public Sub LoadsWithNoScriptError()
        SignIn("&MenuPinned=True")
        Assert.EndsWith("/Default.aspx", browser.Url)
        AssertNoScriptError()
        ' pageLoad ran to its end: MenuPinned pinned the menu.
        Assert.EndsWith("/images/white-pinned-16.png", browser.FindElement(By.Id("PinnedImage")).GetAttribute("src"))
    End Sub

    <Fact>
    Public Sub HoveringAMenuShowsItsItemsAndAnItemOpensItsPage()
        SignIn("")
        Dim item As IWebElement = browser.FindElement(By.Id("AddFolderButton2"))
        ' The stub renders a child group with display none until the pointer enters its item.
        Assert.False(item.Displayed)
        Dim pointer As New Actions(browser)
        ' Entering the item's div also enters its li, whose mouseenter handler shows the group
        ' holding AddFolderButton2.
        pointer.MoveToElement(browser.FindElement(By.CssSelector("#RadMenu2 li > div"))).Perform()
        Assert.True(item.Displayed)
        item.Click()
        Assert.EndsWith("/AddFolder.aspx", Frame())
        ' The pointer is still on the item, so no mouseleave fired: the click itself has closed
        ' the menu.
        Assert.False(item.Displayed)
        AssertNoScriptError()
    End Sub

    <Fact>
    Public Sub SelectingHostsScopesTheSearch()
        SignIn("&HostsTabPermissions=True")
        Dim hosts As IWebElement = browser.FindElement(By.XPath("//div[@id='RadTabStrip1']//li[.='HOSTS']"))
        ' Press, since without the stylesheets the tab can lie under another control.
        Press(hosts)
        Assert.Equal("selected", hosts.GetAttribute("class"))
        Assert.Equal("HOSTS", browser.ExecuteScript("return $find('RadTabStrip1').get_selectedTab().get_text();"))
        ' Enter fires the stub search box's keydown handler, which calls the page's OnClientSearch
        ' handler.
        browser.FindElement(By.Id("Searchbox")).SendKeys("mail" & Keys.Enter)
        Assert.EndsWith("/SearchHosts.aspx", Frame())
        Assert.Equal("mail", browser.ExecuteScript("return getSearchPhrase();"))
        ' SendKeys appends, so the box now reads "mail P", and that phrase opens
        ' SearchPasswords.aspx although HOSTS is still selected.
        browser.FindElement(By.Id("Searchbox")).SendKeys(" P" & Keys.Enter)
        Assert.EndsWith("/SearchPasswords.aspx", Frame())
        AssertNoScriptError()
    End Sub

    <Fact>
    Public Sub DismissingRemovesNotificationsThroughTheServer()
        ' Random IDs from 1 to 999,999,999 keep these three consecutive rows apart from other
        ' tests' rows, and first + 2 still fits an Integer.
        Dim first As Integer = New Random().Next(1, 1000000000)
        Dim owner As String = Site.NewUser()
        Site.Sql($"INSERT INTO Notifications (NotificationID, UserID, NotificationImage, Notification, NotificationType) VALUES ({first}, '{owner}', '/images/a.png', 'First', 'A'), ({first + 1}, '{owner}', '/images/b.png', 'Second', 'B'), ({first + 2}, '{owner}', '/images/c.png', 'Third', 'C');")
        browser.Navigate().GoToUrl(Site.Url("SignIn.ashx?UserID=" & owner))
        ' The server lists rows ordered by NotificationID, so the first clear button belongs to
        ' "First", and the count drops from 3 to 2.
        ClickAndWaitForPostBack(browser.FindElements(By.CssSelector("input[title='Click to clear notification']")).First())
        Assert.Equal("2", browser.FindElement(By.Id("NotificationCount")).Text)
        Assert.DoesNotContain("First", browser.FindElement(By.Id("NotificationsListView")).Text)
        ' The count of 0 afterwards shows that this button removes every one of the user's
        ' notifications.
        ClickAndWaitForPostBack(browser.FindElement(By.Id("ClearAllButton")))
        Assert.Equal("0", browser.FindElement(By.Id("NotificationCount")).Text)
        Assert.Empty(browser.FindElements(By.ClassName("NotificationRow")))
        AssertNoScriptError()
    End Sub

    <Fact>
    Public Sub PinAndShowHideChangeTheMenu()
        SignIn("")
        Press(browser.FindElement(By.Id("PinMenuLink")))
        Assert.EndsWith("/images/white-pinned-16.png", browser.FindElement(By.Id("PinnedImage")).GetAttribute("src"))
        Press(browser.FindElement(By.Id("PinMenuLink")))
        Assert.EndsWith("/images/white-unpinned-16.png", browser.FindElement(By.Id("PinnedImage")).GetAttribute("src"))
        Press(browser.FindElement(By.Id("ShowHideMenuLink")))
        ' Hiding collapses the menu's column to 0px and hides the menu; showing it again restores
        ' 36px.
        Assert.Equal("0px", browser.FindElement(By.Id("VerticalMenu")).GetCssValue("width"))
        Assert.False(browser.FindElement(By.Id("RadMenu2")).Displayed)
        Press(browser.FindElement(By.Id("ShowHideMenuLink")))
        Assert.Equal("36px", browser.FindElement(By.Id("VerticalMenu")).GetCssValue("width"))
        Assert.True(browser.FindElement(By.Id("RadMenu2")).Displayed)
        AssertNoScriptError()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Quit ends both Chromium and chromedriver, which would otherwise outlive the test.
        browser.Quit()
    End Sub
End Class
