Public Class settings

    'set the homepage text but and the current homepage and current buttons
    Private Sub settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        homepage_txt.Text = My.Settings.wb_hp
        ' Current is turned off when the stored home page already matches the open page, since
        ' pressing it would change nothing.
        If homepage_txt.Text = mainwindow.WebBrowser1.Url.ToString Then
            bt_current.Enabled = False
        Else
            bt_current.Enabled = True
        End If
        Program.SelectedTab = wbsettings
        ' The document and program tabs are removed, not just hidden, so only the browser tab
        ' shows; it is selected first so it stays chosen.
        Program.TabPages.Remove(docsettings)
        Program.TabPages.Remove(progtab)
    End Sub

    'set the homepage URL to the current one
    Private Sub bt_current_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_current.Click
        homepage_txt.Text = mainwindow.WebBrowser1.Url.ToString
    End Sub
    'set the homepage URL to nothing
    Private Sub bt_none_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_none.Click
        homepage_txt.Text = ""
    End Sub
    'set the homepage URL to the default one
    Private Sub bt_default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_default.Click
        homepage_txt.Text = My.Settings.wb_hp_default
    End Sub

    'save settings and close the window
    Private Sub bt_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_save.Click
        My.Settings.wb_hp = homepage_txt.Text
        My.Settings.Save()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Closing without saving drops any edits in the box.
    ''' </summary>
    Private Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cancel.Click
        Me.Close()
    End Sub
End Class
