''' <summary>
''' Checks that choosing the document tab enables every editing command in menus and toolbars and
''' disables the Browser menu, and that choosing the browser tab reverses both.
''' </summary>
Public Class WindowTests
    <Fact>
    Public Sub TabsSwitchBetweenEditorAndBrowserMode()
        Ui.Run(Sub(w)
                   Dim editing As ToolStripItem() = {w.NewToolStripMenuItem, w.tsbt_new, w.OpenToolStripMenuItem, w.tsbt_open,
                       w.SaveToolStripMenuItem, w.tsbt_save, w.SaveAsToolStripMenuItem, w.tsbt_saveas, w.UndoToolStripMenuItem,
                       w.undo_ts, w.CutToolStripMenuItem, w.cut_ts, w.printmenuoption, w.ToolsToolStripMenuItem, w.FindToolStripMenuItem}
                   ' Ending on "doc" again shows that editor mode comes back fully after browser
                   ' mode, not just at startup.
                   For Each mode In {"doc", "web", "doc"}
                       If mode = "web" Then w.MainTabGroup.SelectedTab = w.BrowserTab Else w.MainTabGroup.SelectedTab = w.DocTab
                       Assert.All(editing, Sub(item) Assert.Equal(mode = "doc", item.Enabled))
                       Assert.Equal(mode = "web", w.BrowserToolStripMenuItem.Enabled)
                   Next
               End Sub)
    End Sub
End Class
