Imports System.Data
Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text
Imports System.Threading
Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome
Imports OpenQA.Selenium.Support.UI

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The Screen Options page, opened as a popup window in headless Chromium by a user signed in
''' through the host's basic auth; the data file is put back as committed before and after each test.</summary>
Public Class ScreenOptionsPage
    Implements IDisposable

    ''' <summary>
    ''' Host and port of the site under test; the port comes from the PORT environment variable and
    ''' is 8080 when that is unset.
    ''' </summary>
    Private Shared ReadOnly Site As String = "127.0.0.1:" & If(Environment.GetEnvironmentVariable("PORT"), "8080")
    Private Shared ReadOnly PageUrl As String = $"http://{Site}/preferences/screenoptionspasswords.aspx"
    ''' <summary>
    ''' Located by walking up from the build output, and read just below, so CommittedData holds the
    ''' file's bytes as they were when the class was first used in the run.
    ''' </summary>
    Private Shared ReadOnly DataFile As String = FindDataFile()
    Private Shared ReadOnly CommittedData As Byte() = File.ReadAllBytes(DataFile)

    ''' <summary>
    ''' Ids of the option controls. Options, DisabledOptions and StoredOptions all key their results
    ''' by these, so StoredOptions needs a column of the same name for each.
    ''' </summary>
    Public Shared ReadOnly OptionIds As String() = {"CB1_ShowFilters", "CB1_Header", "PasswordsRecords", "CB2_ShowGrid", "CB2_Header",
                                                   "RecentActivityRecords", "PagerStyleRadioButton", "CB3_ShowCharts", "PieChartTheme"}
    Public ReadOnly Driver As ChromeDriver

    ''' <summary>
    ''' keepData leaves the data file as an earlier step left it, so a test can check that stored
    ''' options survive into a new browser session.
    ''' </summary>
    Public Sub New(user As String, Optional keepData As Boolean = False)
        ' The committed data is restored before the browser starts, so the first page load already
        ' sees it.
        If Not keepData Then File.WriteAllBytes(DataFile, CommittedData)
        Dim options As New ChromeOptions With {.BinaryLocation = "/usr/bin/chromium"}
        options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-quic", "--no-first-run",
                             "--disable-background-networking", "--disable-component-update", "--disable-sync")
        Driver = New ChromeDriver(ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver"), options)
        ' Loads a small image with the user's credentials in the URL before any page is opened, so
        ' the browser is signed in as that user.
        Driver.Navigate().GoToUrl($"http://{user}:{user}-secret@{Site}/images/spacer.gif")
    End Sub

    ''' <summary>Opens the page in a window of its own, as the grid does, so that it may close itself.</summary>
    Public Sub Open(Optional query As String = "?PasswordListID=1")
        ' Goes back to the first window so that the popup always has the same opener, even after
        ' an earlier popup.
        Driver.SwitchTo().Window(Driver.WindowHandles.First())
        Driver.ExecuteScript("window.open(arguments[0]);", PageUrl & query)
        ' Takes the last handle as the new popup.
        Driver.SwitchTo().Window(Driver.WindowHandles.Last())
        ' Waiting for the save button confirms that the popup has loaded the page before the
        ' caller goes on.
        Find("SaveButton")
    End Sub

    Public Function Find(id As String) As IWebElement
        ' Retries for up to ten seconds through WebDriverWait, which ignores NotFoundException by
        ' default, so a slow page is not reported as a missing element.
        Return WaitFor(Function(d) d.FindElement(By.Id(id)))
    End Function

    Public Sub ShowTab(text As String)
        Driver.FindElement(By.LinkText(text)).Click()
    End Sub

    ''' <summary>The labels of the items of a list box, with whether each is ticked and enabled.</summary>
    Public Function Items(listBox As String) As List(Of (Text As String, Checked As Boolean, Enabled As Boolean))
        Return Find(listBox).FindElements(By.TagName("label")).
            Select(Function(label) (label.Text.Trim(), label.FindElement(By.TagName("input")).Selected, label.FindElement(By.TagName("input")).Enabled)).ToList()
    End Function

    Public Sub Tick(listBox As String, text As String, ticked As Boolean)
        ' First throws when no trimmed label text matches, so a misspelt item fails the test at
        ' once.
        Dim box As IWebElement = Find(listBox).FindElements(By.TagName("label")).First(Function(label) label.Text.Trim() = text).FindElement(By.TagName("input"))
        ' Clicks only when the state differs, so asking for the current state does nothing.
        If box.Selected <> ticked Then box.Click()
    End Sub

    Public Function WaitFor(Of T)(condition As Func(Of IWebDriver, T)) As T
        Dim wait As New WebDriverWait(Driver, TimeSpan.FromSeconds(10))
        ' A postback replaces the page, so elements found before it go stale; those errors are
        ' retried until the condition holds or time runs out.
        wait.IgnoreExceptionTypes(GetType(NoAlertPresentException), GetType(StaleElementReferenceException))
        Return wait.Until(condition)
    End Function

    ''' <summary>Runs the script, which posts the page back, and waits for the page that comes back.</summary>
    Public Sub PostBack(script As String)
        ' The flag lives only in the current document. A full postback loads a new document
        ' without it, so the wait below ends only once the returned page has finished loading.
        Driver.ExecuteScript("window.beforePostBack = true; " & script)
        WaitFor(Function(d) Driver.ExecuteScript("return window.beforePostBack === undefined && document.readyState === 'complete';"))
    End Sub

    Public Sub WaitUntilClosed()
        ' Once the popup closes itself, only the opener is left, so the count drops back to one.
        WaitFor(Function(d) d.WindowHandles.Count = 1)
    End Sub

    ''' <summary>Opens the page as the user, without a browser, again and again until cancelled;
    ''' the first status that is not OK, else OK.</summary>
    Public Shared Function OpenUntil(user As String, cancelled As CancellationToken) As HttpStatusCode
        Using client As New HttpClient()
            ' Sends the same basic-auth credentials as the browser sign-in, built from the user
            ' name alone.
            client.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue("Basic", Convert.ToBase64String(Encoding.ASCII.GetBytes($"{user}:{user}-secret")))
            Do Until cancelled.IsCancellationRequested
                ' Blocks on each request in turn; the loop checks for cancellation only between
                ' requests.
                Dim status As HttpStatusCode = client.GetAsync(PageUrl & "?PasswordListID=1").Result.StatusCode
                If status <> HttpStatusCode.OK Then Return status
            Loop
        End Using
        ' Reached when cancellation comes before any non-OK response, including when it comes
        ' before the first request.
        Return HttpStatusCode.OK
    End Function

    ''' <summary>The value each option control shows, as the data file writes it.</summary>
    Public Function Options() As Dictionary(Of String, String)
        Return OptionIds.ToDictionary(Function(id) id, Function(id) ShownValue(Find(id)))
    End Function

    Private Shared Function ShownValue(control As IWebElement) As String
        ' Checkboxes give "True" or "False". An element with no type property, such as a radio
        ' button list's container, gives the value of its checked radio, or an empty string when
        ' none is checked. Other controls give their value.
        Select Case control.GetDomProperty("type")
            Case "checkbox"
                Return control.Selected.ToString()
            Case Nothing
                Return If(control.FindElements(By.CssSelector("input:checked")).FirstOrDefault()?.GetDomProperty("value"), "")
            Case Else
                Return control.GetDomProperty("value")
        End Select
    End Function

    ''' <summary>The option controls that the user cannot change.</summary>
    Public Function DisabledOptions() As List(Of String)
        ' Matches the control itself or any input or select inside it, so a radio list counts as
        ' disabled when any one of its buttons is.
        Return OptionIds.Where(Function(id) Find(id).FindElements(By.XPath("descendant-or-self::input | descendant-or-self::select")).Any(Function(input) Not input.Enabled)).ToList()
    End Function

    Public Shared Function StoredOptions(user As String) As Dictionary(Of String, String)
        ' Rows.Find needs the primary key that ReadData restores from the inline schema; it
        ' returns Nothing for an unknown user, and row(id) then throws.
        Dim row As DataRow = ReadData().Tables("UserScreenOptions").Rows.Find(user)
        Return OptionIds.ToDictionary(Function(id) id, Function(id) row(id).ToString())
    End Function

    Public Shared Function StoredColumns(user As String, listId As Integer) As String
        ' Looks up by the composite key of user and list id; the result is Nothing when there is
        ' no such row.
        Return ReadData().Tables("PasswordListColumns").Rows.Find({user, listId})?("VisibleColumns")
    End Function

    Public Shared Function DataIsAsCommitted() As Boolean
        ' Compares raw bytes, so rewriting the same data with different formatting still counts as
        ' a change.
        Return File.ReadAllBytes(DataFile).SequenceEqual(CommittedData)
    End Function

    Public Shared Function ReadData() As DataSet
        Dim data As New DataSet()
        data.ReadXml(DataFile)
        Return data
    End Function

    Public Shared Sub WriteData(data As DataSet)
        ' The schema is written inline so that ReadData gets back the same keys and column types.
        data.WriteXml(DataFile, XmlWriteMode.WriteSchema)
    End Sub

    Private Shared Function FindDataFile() As String
        Dim folder As New DirectoryInfo(AppContext.BaseDirectory)
        ' Walks up one parent folder at a time until a folder holds
        ' src/App_Data/ScreenOptions.xml.
        Do Until File.Exists(Path.Combine(folder.FullName, "src", "App_Data", "ScreenOptions.xml"))
            folder = folder.Parent
        Loop
        Return Path.Combine(folder.FullName, "src", "App_Data", "ScreenOptions.xml")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Driver.Quit()
        ' Puts the committed bytes back whatever the test wrote, so the next test starts from the
        ' same data.
        File.WriteAllBytes(DataFile, CommittedData)
    End Sub
End Class
