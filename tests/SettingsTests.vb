''' <summary>
''' Drives the home page settings dialog, opened from the Browser menu after browser mode is entered
''' with a chosen home page. It checks that Current is enabled only when another page is open and
''' copies that page's address, that None and Default fill the box, that Save persists the box and
''' that Cancel discards edits.
''' </summary>
Public Class SettingsTests
    ' Opens browser mode on this home page, then the settings dialog from the Browser menu.
    Private Shared Function OpenSettings(w As mainwindow, homepage As String) As settings
        ' OpenSettings writes wb_hp on every call, so each opening starts from the given home
        ' page.
        BrowserTests.OpenBrowser(w, homepage)
        w.SettingsToolStripMenuItem.PerformClick()
        Return OfficeMonkey.My.MyProject.Forms.settings
    End Function

    <Fact>
    Public Sub CurrentIsOffOnTheHomePageAndTakesAnotherOpenPage()
        Ui.Run(Sub(w)
                   Dim dialog = OpenSettings(w, "http://home.example/")
                   ' The open page is the home page here, so there is nothing different for
                   ' Current to take.
                   Assert.False(dialog.bt_current.Enabled)
                   dialog.bt_cancel.PerformClick()
                   w.txt_url.Text = "http://other.example/"
                   ' Go moves the browser off the home page, which should enable Current on the
                   ' next opening.
                   w.tsbt_go.PerformClick()
                   dialog = OpenSettings(w, "http://home.example/")
                   Assert.True(dialog.bt_current.Enabled)
                   dialog.bt_current.PerformClick()
                   Assert.Equal("http://other.example/", dialog.homepage_txt.Text)
                   dialog.bt_cancel.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub NoneAndDefaultFillTheBox()
        Ui.Run(Sub(w)
                   Dim dialog = OpenSettings(w, "http://home.example/")
                   dialog.bt_none.PerformClick()
                   Assert.Equal("", dialog.homepage_txt.Text)
                   dialog.bt_default.PerformClick()
                   ' Default copies the stored wb_hp_default value rather than a fixed address.
                   Assert.Equal(OfficeMonkey.My.MySettings.Default.wb_hp_default, dialog.homepage_txt.Text)
                   dialog.bt_cancel.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveKeepsTheHomePageAndCancelDropsTheEdit()
        Ui.Run(Sub(w)
                   Dim dialog = OpenSettings(w, "http://home.example/")
                   dialog.homepage_txt.Text = "http://saved.example/"
                   dialog.bt_save.PerformClick()
                   ' Reload rereads stored settings, so the check sees what Save persisted, not
                   ' just the value in memory.
                   OfficeMonkey.My.MySettings.Default.Reload()
                   Assert.Equal("http://saved.example/", OfficeMonkey.My.MySettings.Default.wb_hp)
                   dialog = OpenSettings(w, "http://saved.example/")
                   dialog.homepage_txt.Text = "http://dropped.example/"
                   dialog.bt_cancel.PerformClick()
                   ' The home page still holds the saved address, showing Cancel stored nothing.
                   Assert.Equal("http://saved.example/", OfficeMonkey.My.MySettings.Default.wb_hp)
               End Sub)
    End Sub
End Class
