''' <summary>
''' Checks browser mode: the home page from the wb_hp setting opens when the browser tab is first
''' chosen, an empty home page gives about:blank, and a page reached with Go survives a round trip
''' through the document tab.
''' </summary>
Public Class BrowserTests
    Friend Shared Sub OpenBrowser(w As mainwindow, homepage As String)
        ' The setting must be written before the tab changes, since the tests expect the tab
        ' change itself to open it.
        OfficeMonkey.My.MySettings.Default.wb_hp = homepage
        w.MainTabGroup.SelectedTab = w.BrowserTab
    End Sub

    <Fact>
    Public Sub BrowserModeOpensTheHomePageOnceAndGoKeepsTheNewPage()
        Ui.Run(Sub(w)
                   OpenBrowser(w, "http://home.example/")
                   Assert.True(w.navigated)
                   Assert.Equal("http://home.example/", w.WebBrowser1.Url.ToString)
                   Assert.Equal("http://home.example/", w.txt_url.Text)
                   w.txt_url.Text = "other.example"
                   w.tsbt_go.PerformClick()
                   ' Leaving and returning to the browser tab must keep the Go page rather than
                   ' reload the home page.
                   w.MainTabGroup.SelectedTab = w.DocTab
                   w.MainTabGroup.SelectedTab = w.BrowserTab
                   Assert.Equal("http://other.example/", w.WebBrowser1.Url.ToString)
                   Assert.Equal("http://other.example/", w.txt_url.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptyHomePageOpensABlankPage()
        Ui.Run(Sub(w)
                   OpenBrowser(w, "")
                   Assert.Equal("about:blank", w.WebBrowser1.Url.ToString)
               End Sub)
    End Sub
End Class
