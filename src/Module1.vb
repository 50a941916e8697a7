' Switches the main window between a document-editing mode and a web-browsing mode. switch2doc and
' switch2web are mirror images that flip the same controls in opposite directions: the selected
' tab, the browser and progress bar, and the file, edit, find, tools and print commands. They
' share state only through the mainwindow and settings forms and My.Settings, so a control added
' to one routine needs the opposite setting in the other.
Option Infer On

Module Module1
    ''' <summary>
    ''' In document mode the editing commands come on, while the Browser menu item and the web
    ''' settings panel are turned off.
    ''' </summary>
    Public Sub switch2doc()
        mainwindow.MainTabGroup.SelectedTab = mainwindow.DocTab
        mainwindow.ToolStripProgressBar1.Visible = False
        mainwindow.Browser.Visible = False
        mainwindow.ToolsToolStripMenuItem.Enabled = True
        mainwindow.undo_ts.Enabled = True
        mainwindow.UndoToolStripMenuItem.Enabled = True
        mainwindow.NewToolStripMenuItem.Enabled = True
        mainwindow.tsbt_new.Enabled = True
        mainwindow.cut_ts.Enabled = True
        mainwindow.CutToolStripMenuItem.Enabled = True
        mainwindow.OpenToolStripMenuItem.Enabled = True
        mainwindow.tsbt_open.Enabled = True
        mainwindow.SaveAsToolStripMenuItem.Enabled = True
        mainwindow.SaveToolStripMenuItem.Enabled = True
        mainwindow.tsbt_save.Enabled = True
        mainwindow.tsbt_saveas.Enabled = True
        mainwindow.FindToolStripMenuItem.Enabled = True
        mainwindow.Main.Show()
        mainwindow.BrowserToolStripMenuItem.Enabled = False
        mainwindow.printmenuoption.Enabled = True
        settings.wbsettings.Hide()
    End Sub

    ''' <summary>
    ''' Web mode disables the commands that act on the document and hides Main while showing
    ''' settings.wbsettings.
    ''' </summary>
    Public Sub switch2web()
        mainwindow.MainTabGroup.SelectedTab = mainwindow.BrowserTab
        mainwindow.ToolStripProgressBar1.Visible = True
        mainwindow.Browser.Visible = True
        mainwindow.ToolsToolStripMenuItem.Enabled = False
        mainwindow.undo_ts.Enabled = False
        mainwindow.UndoToolStripMenuItem.Enabled = False
        mainwindow.NewToolStripMenuItem.Enabled = False
        mainwindow.tsbt_new.Enabled = False
        mainwindow.cut_ts.Enabled = False
        mainwindow.CutToolStripMenuItem.Enabled = False
        mainwindow.OpenToolStripMenuItem.Enabled = False
        mainwindow.tsbt_open.Enabled = False
        mainwindow.SaveAsToolStripMenuItem.Enabled = False
        mainwindow.SaveToolStripMenuItem.Enabled = False
        mainwindow.tsbt_save.Enabled = False
        mainwindow.tsbt_saveas.Enabled = False
        mainwindow.FindToolStripMenuItem.Enabled = False
        mainwindow.BrowserToolStripMenuItem.Enabled = True
        mainwindow.Main.Hide()
        settings.wbsettings.Show()
        mainwindow.printmenuoption.Enabled = False
        ' Loads the home page stored in My.Settings.wb_hp only while mainwindow.navigated is
        ' False; once that flag is True, switching here leaves the current page as it is.
        If mainwindow.navigated = False Then
            mainwindow.WebBrowser1.Navigate(My.Settings.wb_hp)
        End If
    End Sub
End Module
