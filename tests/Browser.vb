' Debian's Chromium, headless, driven by Selenium: one for each test class that takes it as a fixture.
Public Class Browser
    Implements IDisposable

    Public ReadOnly Driver As ChromeDriver

    Public Sub New()
        Dim options As New ChromeOptions() With {.BinaryLocation = "/usr/lib/chromium/chromium"}
        options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-dev-shm-usage",
            "--disable-background-networking", "--disable-component-update", "--disable-sync", "--no-first-run",
            "--user-data-dir=" & Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()),
            "--host-resolver-rules=MAP * ~NOTFOUND , EXCLUDE 127.0.0.1")
        Driver = New ChromeDriver(ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver"), options)
    End Sub

    ' Opens a report's form in the window that the test works in, closing any other.
    Public Sub Open(ByVal report As String)
        For Each handle As String In Driver.WindowHandles.Skip(1)
            Driver.SwitchTo().Window(handle).Close()
        Next
        Driver.SwitchTo().Window(Driver.WindowHandles(0)).Navigate().GoToUrl(PageAddress & "?Report=" & report)
    End Sub

    Public Function Find(ByVal id As String) As IWebElement
        Return Driver.FindElement(By.Id(id))
    End Function

    Public Function WaitUntil(Of T)(ByVal condition As Func(Of IWebDriver, T)) As T
        Return New WebDriverWait(Driver, TimeSpan.FromSeconds(10)).Until(condition)
    End Function

    ' Clicks a button and returns the message that it shows (and closes it).
    Public Function MessageOf(ByVal button As String) As String
        Find(button).Click()
        Dim message As IAlert = WaitUntil(Function(d) d.SwitchTo().Alert())
        Dim text As String = message.Text
        message.Accept()
        Return text
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Driver.Quit()
    End Sub
End Class
