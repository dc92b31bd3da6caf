Imports OpenQA.Selenium
Imports Xunit

Public Class PageTests

    <Fact>
    Public Sub TabsShowTheirOwnContent()
        Using page As New ScreenOptionsPage("alice")
            page.Open()
            Dim tabs As (Text As String, View As String)() = {
                ("Password Columns", "PasswordsColumnPage"), ("Passwords Grid", "PasswordSettingsPage"),
                ("Recent Activity Grid", "RecentActivityPage"), ("Grid Paging Style", "PagerStylePage"), ("Chart Settings", "ChartSettingsPage")}
            Assert.Equal(tabs.Select(Function(tab) tab.Text), page.Find("RadTabStrip1").FindElements(By.TagName("a")).Select(Function(link) link.Text))
            For Each shown In tabs.AsEnumerable().Reverse()
                page.ShowTab(shown.Text)
                Assert.Equal(tabs.Select(Function(other) other.View = shown.View), tabs.Select(Function(other) page.Find(other.View).Displayed))
            Next
        End Using
    End Sub

End Class
