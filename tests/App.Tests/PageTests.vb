Imports System.Net
Imports System.Threading
Imports OpenQA.Selenium
Imports Xunit

''' <summary>
''' Browser tests of the popup. Each test opens it as a named user through ScreenOptionsPage, drives
''' it with Selenium, and then checks the page, the stored data, or both.
''' </summary>
Public Class PageTests

    ''' <summary>
    ''' In name order, which is the order ShowAllPLButton_Click lists them in.
    ''' </summary>
    Private Shared ReadOnly AllLists As String() = {"Database Accounts", "Network Devices", "Shared Mailboxes", "Web Servers"}

    ''' <summary>
    ''' The texts of the ticked items, in list order.
    ''' </summary>
    Private Shared Function Checked(items As List(Of (Text As String, Checked As Boolean, Enabled As Boolean))) As String()
        Return items.Where(Function(item) item.Checked).Select(Function(item) item.Text).ToArray()
    End Function

    <Fact>
    Public Sub TabsShowTheirOwnContent()
        Using page As New ScreenOptionsPage("alice")
            page.Open()
            Dim tabs As (Text As String, View As String)() = {
                ("Password Columns", "PasswordsColumnPage"), ("Passwords Grid", "PasswordSettingsPage"),
                ("Recent Activity Grid", "RecentActivityPage"), ("Grid Paging Style", "PagerStylePage"), ("Chart Settings", "ChartSettingsPage")}
            Assert.Equal(tabs.Select(Function(tab) tab.Text), page.Find("RadTabStrip1").FindElements(By.TagName("a")).Select(Function(link) link.Text))
            ' Walks the tabs backwards, so each tab is shown after another one. Each step expects
            ' only the chosen view to be displayed and the other four hidden.
            For Each shown In tabs.AsEnumerable().Reverse()
                page.ShowTab(shown.Text)
                Assert.Equal(tabs.Select(Function(other) other.View = shown.View), tabs.Select(Function(other) page.Find(other.View).Displayed))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub OpensWithTheUsersSavedOptionsAndTheListsColumns()
        Using page As New ScreenOptionsPage("alice")
            page.Open()
            Dim shown As Dictionary(Of String, String) = page.Options()
            ' alice has a stored options row and no policy row, so every option shows her value
            ' and none is disabled.
            Assert.Equal(ScreenOptionsPage.StoredOptions("alice"), shown)
            Assert.Equal({"25", "Slider", "blueopal"}, {shown("PasswordsRecords"), shown("PagerStyleRadioButton"), shown("PieChartTheme")})
            ' Only the list the page was opened for is listed, and it is ticked.
            Assert.Equal({("Web Servers", True, True)}, page.Items("PasswordListsListBox"))
            Dim columns = page.Items("PasswordColumnsListBox")
            Assert.Equal({"Title", "User Name", "URL", "Password"}, Checked(columns))
            ' Title is the only disabled column, and it stays ticked.
            Assert.Equal({"Title"}, columns.Where(Function(column) Not column.Enabled).Select(Function(column) column.Text))
            Assert.Empty(page.DisabledOptions())
            Assert.Empty(page.Driver.FindElements(By.Id("UserAccountPolicyLabel")))
        End Using
    End Sub

    <Fact>
    Public Sub SaveStoresEveryTabAndTheColumnsOfEachCheckedList()
        Using page As New ScreenOptionsPage("alice")
            page.Open()
            ' Starting from Title, User Name, URL and Password, these two ticks leave Title,
            ' UserName, Password and ExpiryDate.
            page.Tick("PasswordColumnsListBox", "URL", False)
            page.Tick("PasswordColumnsListBox", "Expiry Date", True)
            page.Find("ShowAllPLButton").Click()
            ' Show All is a postback; waiting for four items means the response has come back.
            page.WaitFor(Function(d) page.Items("PasswordListsListBox").Count = 4)
            ' Web Servers stays ticked from before, so two lists are now ticked.
            page.Tick("PasswordListsListBox", "Database Accounts", True)
            page.ShowTab("Passwords Grid")
            page.Find("CB1_ShowFilters").Click()
            page.Find("PasswordsRecords").Clear()
            page.Find("PasswordsRecords").SendKeys("40")
            page.ShowTab("Recent Activity Grid")
            page.Find("CB2_Header").Click()
            page.Find("RecentActivityRecords").Clear()
            page.Find("RecentActivityRecords").SendKeys("15")
            page.ShowTab("Grid Paging Style")
            ' The third radio button, whose value is Numeric Pages.
            page.Find("PagerStyleRadioButton_2").Click()
            page.ShowTab("Chart Settings")
            page.Find("CB3_ShowCharts").Click()
            page.Find("PieChartTheme").FindElement(By.CssSelector("option[value='metro']")).Click()
            Dim shown As Dictionary(Of String, String) = page.Options()
            page.Find("SaveButton").Click()
            page.WaitUntilClosed()

            Dim saved As New Dictionary(Of String, String) From {
                {"CB1_ShowFilters", "False"}, {"CB1_Header", "True"}, {"PasswordsRecords", "40"}, {"CB2_ShowGrid", "True"}, {"CB2_Header", "True"},
                {"RecentActivityRecords", "15"}, {"PagerStyleRadioButton", "Numeric Pages"}, {"CB3_ShowCharts", "False"}, {"PieChartTheme", "metro"}}
            ' What the page showed before Save must equal what the file then holds.
            Assert.Equal(saved, shown)
            Assert.Equal(saved, ScreenOptionsPage.StoredOptions("alice"))
            ' Lists 1 and 3 were ticked and get the new columns; list 2 was not ticked and keeps
            ' its own.
            Assert.Equal("Title,UserName,Password,ExpiryDate", ScreenOptionsPage.StoredColumns("alice", 1))
            Assert.Equal("Title,UserName,Password,ExpiryDate", ScreenOptionsPage.StoredColumns("alice", 3))
            Assert.Equal("Title,Description,ExpiryDate", ScreenOptionsPage.StoredColumns("alice", 2))

            ' Reopening list 3 reads the saved options and columns back.
            page.Open("?PasswordListID=3")
            Assert.Equal(saved, page.Options())
            Assert.Equal({"Title", "User Name", "Password", "Expiry Date"}, Checked(page.Items("PasswordColumnsListBox")))
        End Using
    End Sub

    <Fact>
    Public Sub SaveKeepsTheDataWhileOthersOpenThePage()
        Using page As New ScreenOptionsPage("alice"), saving As New CancellationTokenSource(TimeSpan.FromMinutes(2))
            ' Four tasks keep opening the page as bob until the token is cancelled, while alice
            ' saves ten times. Each opening must answer OK while the file is being rewritten.
            Dim openings As Task(Of HttpStatusCode)() = Enumerable.Range(0, 4).Select(Function(i) Task.Run(Function() ScreenOptionsPage.OpenUntil("bob", saving.Token))).ToArray()
            For records As Integer = 1 To 10
                page.Open()
                page.ShowTab("Passwords Grid")
                page.Find("PasswordsRecords").Clear()
                page.Find("PasswordsRecords").SendKeys(records.ToString())
                page.Find("SaveButton").Click()
                page.WaitUntilClosed()
            Next
            saving.Cancel()
            Assert.All(Task.WhenAll(openings).Result, Sub(status) Assert.Equal(HttpStatusCode.OK, status))
            ' The last of the ten saves is the one kept.
            Assert.Equal("10", ScreenOptionsPage.StoredOptions("alice")("PasswordsRecords"))
        End Using
    End Sub

    <Fact>
    Public Sub ShowAllListsEveryListAndSelectAllTicksThemForSave()
        Using page As New ScreenOptionsPage("alice")
            page.Open()
            ' Replacing the form's submit with an empty function lets the test see the loading
            ' image that the click shows before the postback leaves.
            page.Driver.ExecuteScript("theForm.submit = function () { };")
            page.Find("ShowAllPLButton").Click()
            Assert.True(page.Find("LoadingAnimation2").Displayed)
            ' Restores the real submit, so the second click posts back.
            page.Driver.ExecuteScript("delete theForm.submit;")
            page.Find("ShowAllPLButton").Click()
            page.WaitFor(Function(d) page.Items("PasswordListsListBox").Count = 4)
            Assert.Equal(AllLists, page.Items("PasswordListsListBox").Select(Function(item) item.Text))
            ' Only the list ticked before Show All is still ticked.
            Assert.Equal({"Web Servers"}, Checked(page.Items("PasswordListsListBox")))
            ' LinkButton1 ticks every listed list; Save then writes the one unchanged column
            ' choice to all four.
            page.Find("LinkButton1").Click()
            Assert.Equal(AllLists, Checked(page.Items("PasswordListsListBox")))
            page.Find("SaveButton").Click()
            page.WaitUntilClosed()
            For listId As Integer = 1 To 4
                Assert.Equal("Title,UserName,URL,Password", ScreenOptionsPage.StoredColumns("alice", listId))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RecordsThatAreNotWholeNumbersAreRefused()
        Using page As New ScreenOptionsPage("alice")
            page.Open()
            page.ShowTab("Passwords Grid")
            page.Find("PasswordsRecords").Clear()
            page.Find("PasswordsRecords").SendKeys("abc")
            page.Find("SaveButton").Click()
            ' The browser's own check refuses "abc" with an alert before any postback.
            Dim message As IAlert = page.WaitFor(Function(d) d.SwitchTo().Alert())
            Assert.Contains("Please enter a positive integer value for the number of records to display in the Passwords grid.", message.Text)
            message.Accept()

            ' The page refuses it as well when the browser does not check it.
            page.PostBack("Page_ValidationActive = false; __doPostBack('SaveButton', '');")
            Assert.Equal("abc", page.Find("PasswordsRecords").GetDomProperty("value"))
            ' The popup and its opener are both still open, and the file is untouched, because
            ' IsValid failed on the server.
            Assert.Equal(2, page.Driver.WindowHandles.Count)
            Assert.True(ScreenOptionsPage.DataIsAsCommitted())
        End Using
    End Sub

    <Fact>
    Public Sub PolicyFixesItsSettingsAndSaveKeepsThemAsStored()
        Using page As New ScreenOptionsPage("bob")
            page.Open()
            Dim policed As String() = {"CB1_ShowFilters", "CB1_Header", "PagerStyleRadioButton", "PieChartTheme"}
            ' bob's policy fills these four columns; the other options stay his to change.
            Assert.Equal(policed, page.DisabledOptions())
            Dim shown As Dictionary(Of String, String) = page.Options()
            Assert.Equal({"True", "True", "Numeric Pages", "metro"}, policed.Select(Function(id) shown(id)))
            Assert.True(page.Find("UserAccountPolicyLabel").Displayed)
            For Each flag As String In {"ShowPHeaderFiltersAlert", "PagerStyleAlert", "PieChartAlert"}
                Assert.Single(page.Driver.FindElements(By.Id(flag)))
            Next
            ' Hidden images are not rendered at all, so a flag whose options bob's policy leaves
            ' open has no element.
            Assert.Empty(page.Driver.FindElements(By.Id("ShowRAVisibleHeaderAlert")))
            Assert.Empty(page.Driver.FindElements(By.Id("ChartsVisibleAlert")))

            page.ShowTab("Recent Activity Grid")
            page.Find("CB2_ShowGrid").Click()
            page.Find("SaveButton").Click()
            page.WaitUntilClosed()
            Dim stored As Dictionary(Of String, String) = ScreenOptionsPage.StoredOptions("bob")
            ' The stored values of the fixed options stay as they were and are not replaced by the
            ' policy values shown on the page, while the unfixed CB2_ShowGrid is saved.
            Assert.Equal({"False", "False", "NextPrev", "default"}, policed.Select(Function(id) stored(id)))
            Assert.Equal("True", stored("CB2_ShowGrid"))
        End Using
    End Sub

    <Fact>
    Public Sub CancelClosesTheWindowWithoutSaving()
        Using page As New ScreenOptionsPage("alice")
            page.Open()
            page.ShowTab("Passwords Grid")
            page.Find("CB1_ShowFilters").Click()
            ' Closing with Cancel leaves the file exactly as it was.
            page.Find("CancelButton").Click()
            page.WaitUntilClosed()
            Assert.True(ScreenOptionsPage.DataIsAsCommitted())
        End Using
    End Sub

    <Fact>
    Public Sub UnknownPasswordListOpensWithAnEmptyListBox()
        Using page As New ScreenOptionsPage("alice")
            ' 99 has no PasswordLists row, so nothing is listed and only the disabled Title column
            ' is ticked.
            page.Open("?PasswordListID=99")
            Assert.Empty(page.Items("PasswordListsListBox"))
            Assert.Equal({"Title"}, Checked(page.Items("PasswordColumnsListBox")))
        End Using
    End Sub

    <Fact>
    Public Sub UserWithoutSavedOptionsSeesDefaultsAndSaveCreatesTheRow()
        Dim data = ScreenOptionsPage.ReadData()
        ' With alice's row removed, the page falls back to its markup defaults.
        data.Tables("UserScreenOptions").Rows.Find("alice").Delete()
        ScreenOptionsPage.WriteData(data)
        Using page As New ScreenOptionsPage("alice", keepData:=True)
            page.Open()
            Dim defaults As New Dictionary(Of String, String) From {
                {"CB1_ShowFilters", "False"}, {"CB1_Header", "False"}, {"PasswordsRecords", ""}, {"CB2_ShowGrid", "False"}, {"CB2_Header", "False"},
                {"RecentActivityRecords", ""}, {"PagerStyleRadioButton", ""}, {"CB3_ShowCharts", "False"}, {"PieChartTheme", "default"}}
            Assert.Equal(defaults, page.Options())
            page.Find("SaveButton").Click()
            page.WaitUntilClosed()
            Dim stored As Dictionary(Of String, String) = ScreenOptionsPage.StoredOptions("alice")
            ' Empty records fields are stored as 0, and the new row is read back on the next
            ' opening.
            Assert.Equal({"0", "0"}, {stored("PasswordsRecords"), stored("RecentActivityRecords")})
            page.Open()
            Assert.Equal("0", page.Options()("PasswordsRecords"))
        End Using
    End Sub

End Class
